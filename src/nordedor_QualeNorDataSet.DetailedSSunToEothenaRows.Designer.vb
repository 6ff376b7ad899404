Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailedSSunRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_Field1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_Field1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_Field1Null()
            Me(Me.tableDetailedSSun._dSS_Field1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_Field2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_Field2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_Field2Null()
            Me(Me.tableDetailedSSun._dSS_Field2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_Field3Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_Field3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_Field3Null()
            Me(Me.tableDetailedSSun._dSS_Field3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DetailedTriodionRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetailedTriodion As DetailedTriodionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetailedTriodion = CType(Me.Table,DetailedTriodionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Index() As Integer
            Get
                Return CType(Me(Me.tableDetailedTriodion._dt_IndexColumn),Integer)
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Antiphons() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_AntiphonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Antiphons' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_AntiphonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Isozikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_IsozikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Isozikon' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_IsozikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Troparion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_Troparion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Troparion1' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_Troparion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Troparion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_Troparion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Troparion2' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_Troparion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Troparion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_Troparion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Troparion3' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_Troparion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Kondakion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_Kondakion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Kondakion1' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_Kondakion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Kondakion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_Kondakion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Kondakion2' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_Kondakion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Trisagion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_TrisagionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Trisagion' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_TrisagionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Liturgy_Epistle() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_Liturgy_EpistleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Liturgy Epistle' in table 'DetailedTriodion' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_Liturgy_EpistleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Liturgy_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_Liturgy_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Liturgy Gospel' in table 'DetailedTriodion' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_Liturgy_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Hirmos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_HirmosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Hirmos' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_HirmosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Kinonikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_KinonikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Kinonikon' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_KinonikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Apolysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_ApolysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Apolysis' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_ApolysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Field1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_Field1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Field1' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_Field1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Field2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_Field2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Field2' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_Field2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dt_Field3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedTriodion._dt_Field3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dt-Field3' in table 'DetailedTriodion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedTriodion._dt_Field3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_AntiphonsNull() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_AntiphonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_AntiphonsNull()
            Me(Me.tableDetailedTriodion._dt_AntiphonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_IsozikonNull() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_IsozikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_IsozikonNull()
            Me(Me.tableDetailedTriodion._dt_IsozikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_Troparion1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_Troparion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_Troparion1Null()
            Me(Me.tableDetailedTriodion._dt_Troparion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_Troparion2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_Troparion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_Troparion2Null()
            Me(Me.tableDetailedTriodion._dt_Troparion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_Troparion3Null() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_Troparion3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_Troparion3Null()
            Me(Me.tableDetailedTriodion._dt_Troparion3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_Kondakion1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_Kondakion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_Kondakion1Null()
            Me(Me.tableDetailedTriodion._dt_Kondakion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_Kondakion2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_Kondakion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_Kondakion2Null()
            Me(Me.tableDetailedTriodion._dt_Kondakion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_TrisagionNull() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_TrisagionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_TrisagionNull()
            Me(Me.tableDetailedTriodion._dt_TrisagionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_Liturgy_EpistleNull() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_Liturgy_EpistleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_Liturgy_EpistleNull()
            Me(Me.tableDetailedTriodion._dt_Liturgy_EpistleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_Liturgy_GospelNull() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_Liturgy_GospelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_Liturgy_GospelNull()
            Me(Me.tableDetailedTriodion._dt_Liturgy_GospelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_HirmosNull() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_HirmosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_HirmosNull()
            Me(Me.tableDetailedTriodion._dt_HirmosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_KinonikonNull() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_KinonikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_KinonikonNull()
            Me(Me.tableDetailedTriodion._dt_KinonikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_ApolysisNull() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_ApolysisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_ApolysisNull()
            Me(Me.tableDetailedTriodion._dt_ApolysisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_Field1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_Field1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_Field1Null()
            Me(Me.tableDetailedTriodion._dt_Field1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_Field2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_Field2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_Field2Null()
            Me(Me.tableDetailedTriodion._dt_Field2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dt_Field3Null() As Boolean
            Return Me.IsNull(Me.tableDetailedTriodion._dt_Field3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dt_Field3Null()
            Me(Me.tableDetailedTriodion._dt_Field3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EothenaRow
        Inherits Global.System.Data.DataRow
        
        Private tableEothena As EothenaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEothena = CType(Me.Table,EothenaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _EO_Index() As Integer
            Get
                Return CType(Me(Me.tableEothena._EO_IndexColumn),Integer)
            End Get
            Set
                Me(Me.tableEothena._EO_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _EO_Reference() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableEothena._EO_ReferenceColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EO-Reference' in table 'Eothena' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEothena._EO_ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _EO_Orthros_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableEothena._EO_Orthros_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EO-Orthros Gospel' in table 'Eothena' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEothena._EO_Orthros_GospelColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
