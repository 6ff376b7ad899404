Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailedSSatRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_Kondakion2Null()
            Me(Me.tableDetailedSSat._dSt_Kondakion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_TrisagionNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_TrisagionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_TrisagionNull()
            Me(Me.tableDetailedSSat._dSt_TrisagionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_Liturgy_EpistleNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_Liturgy_EpistleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_Liturgy_EpistleNull()
            Me(Me.tableDetailedSSat._dSt_Liturgy_EpistleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_Liturgy_GospelNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_Liturgy_GospelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_Liturgy_GospelNull()
            Me(Me.tableDetailedSSat._dSt_Liturgy_GospelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_HirmosNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_HirmosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_HirmosNull()
            Me(Me.tableDetailedSSat._dSt_HirmosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_KinonikonNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_KinonikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_KinonikonNull()
            Me(Me.tableDetailedSSat._dSt_KinonikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_ApolysisNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_ApolysisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_ApolysisNull()
            Me(Me.tableDetailedSSat._dSt_ApolysisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_Field1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_Field1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_Field1Null()
            Me(Me.tableDetailedSSat._dSt_Field1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_Field2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_Field2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_Field2Null()
            Me(Me.tableDetailedSSat._dSt_Field2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_Field3Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_Field3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_Field3Null()
            Me(Me.tableDetailedSSat._dSt_Field3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DetailedSSunRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetailedSSun As DetailedSSunDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetailedSSun = CType(Me.Table,DetailedSSunDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Index() As Integer
            Get
                Return CType(Me(Me.tableDetailedSSun._dSS_IndexColumn),Integer)
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Antiphons() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_AntiphonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Antiphons' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_AntiphonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Isozikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_IsozikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Isozikon' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_IsozikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Troparion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_Troparion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Troparion1' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_Troparion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Troparion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_Troparion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Troparion2' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_Troparion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Troparion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_Troparion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Troparion3' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_Troparion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Kondakion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_Kondakion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Kondakion1' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_Kondakion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Kondakion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_Kondakion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Kondakion2' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_Kondakion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Trisagion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_TrisagionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Trisagion' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_TrisagionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Liturgy_Epistle() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_Liturgy_EpistleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Liturgy Epistle' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_Liturgy_EpistleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Liturgy_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_Liturgy_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Liturgy Gospel' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_Liturgy_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Hirmos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_HirmosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Hirmos' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_HirmosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Kinonikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_KinonikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Kinonikon' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_KinonikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Apolysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_ApolysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Apolysis' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_ApolysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Field1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_Field1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Field1' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_Field1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Field2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_Field2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Field2' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_Field2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSS_Field3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSun._dSS_Field3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSS-Field3' in table 'DetailedSSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSun._dSS_Field3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_AntiphonsNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_AntiphonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_AntiphonsNull()
            Me(Me.tableDetailedSSun._dSS_AntiphonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_IsozikonNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_IsozikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_IsozikonNull()
            Me(Me.tableDetailedSSun._dSS_IsozikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_Troparion1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_Troparion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_Troparion1Null()
            Me(Me.tableDetailedSSun._dSS_Troparion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_Troparion2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_Troparion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_Troparion2Null()
            Me(Me.tableDetailedSSun._dSS_Troparion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_Troparion3Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_Troparion3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_Troparion3Null()
            Me(Me.tableDetailedSSun._dSS_Troparion3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_Kondakion1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_Kondakion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_Kondakion1Null()
            Me(Me.tableDetailedSSun._dSS_Kondakion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_Kondakion2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_Kondakion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_Kondakion2Null()
            Me(Me.tableDetailedSSun._dSS_Kondakion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_TrisagionNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_TrisagionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_TrisagionNull()
            Me(Me.tableDetailedSSun._dSS_TrisagionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_Liturgy_EpistleNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_Liturgy_EpistleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_Liturgy_EpistleNull()
            Me(Me.tableDetailedSSun._dSS_Liturgy_EpistleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_Liturgy_GospelNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_Liturgy_GospelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_Liturgy_GospelNull()
            Me(Me.tableDetailedSSun._dSS_Liturgy_GospelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_HirmosNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_HirmosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_HirmosNull()
            Me(Me.tableDetailedSSun._dSS_HirmosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_KinonikonNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_KinonikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_KinonikonNull()
            Me(Me.tableDetailedSSun._dSS_KinonikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSS_ApolysisNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSun._dSS_ApolysisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSS_ApolysisNull()
            Me(Me.tableDetailedSSun._dSS_ApolysisColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
