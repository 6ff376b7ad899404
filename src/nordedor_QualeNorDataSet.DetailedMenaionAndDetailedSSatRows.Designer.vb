Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailedMenaionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_AntiphonsNull() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_AntiphonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_AntiphonsNull()
            Me(Me.tableDetailedMenaion._dM_AntiphonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_IsozikonNull() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_IsozikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_IsozikonNull()
            Me(Me.tableDetailedMenaion._dM_IsozikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_Troparion1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_Troparion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_Troparion1Null()
            Me(Me.tableDetailedMenaion._dM_Troparion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_Troparion2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_Troparion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_Troparion2Null()
            Me(Me.tableDetailedMenaion._dM_Troparion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_Troparion3Null() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_Troparion3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_Troparion3Null()
            Me(Me.tableDetailedMenaion._dM_Troparion3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_Kondakion1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_Kondakion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_Kondakion1Null()
            Me(Me.tableDetailedMenaion._dM_Kondakion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_Kondakion2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_Kondakion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_Kondakion2Null()
            Me(Me.tableDetailedMenaion._dM_Kondakion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_TrisagionNull() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_TrisagionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_TrisagionNull()
            Me(Me.tableDetailedMenaion._dM_TrisagionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_Liturgy_EpistleNull() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_Liturgy_EpistleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_Liturgy_EpistleNull()
            Me(Me.tableDetailedMenaion._dM_Liturgy_EpistleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_Liturgy_GospelNull() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_Liturgy_GospelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_Liturgy_GospelNull()
            Me(Me.tableDetailedMenaion._dM_Liturgy_GospelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_HirmosNull() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_HirmosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_HirmosNull()
            Me(Me.tableDetailedMenaion._dM_HirmosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_KinonikonNull() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_KinonikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_KinonikonNull()
            Me(Me.tableDetailedMenaion._dM_KinonikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_ApolysisNull() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_ApolysisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_ApolysisNull()
            Me(Me.tableDetailedMenaion._dM_ApolysisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_Field1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_Field1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_Field1Null()
            Me(Me.tableDetailedMenaion._dM_Field1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_Field2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_Field2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_Field2Null()
            Me(Me.tableDetailedMenaion._dM_Field2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dM_Field3Null() As Boolean
            Return Me.IsNull(Me.tableDetailedMenaion._dM_Field3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dM_Field3Null()
            Me(Me.tableDetailedMenaion._dM_Field3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DetailedSSatRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetailedSSat As DetailedSSatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetailedSSat = CType(Me.Table,DetailedSSatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Index() As Integer
            Get
                Return CType(Me(Me.tableDetailedSSat._dSt_IndexColumn),Integer)
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Antiphons() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_AntiphonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Antiphons' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_AntiphonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Isozikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_IsozikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Isozikon' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_IsozikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Troparion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_Troparion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Troparion1' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_Troparion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Troparion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_Troparion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Troparion2' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_Troparion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Troparion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_Troparion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Troparion3' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_Troparion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Kondakion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_Kondakion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Kondakion1' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_Kondakion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Kondakion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_Kondakion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Kondakion2' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_Kondakion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Trisagion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_TrisagionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Trisagion' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_TrisagionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Liturgy_Epistle() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_Liturgy_EpistleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Liturgy Epistle' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_Liturgy_EpistleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Liturgy_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_Liturgy_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Liturgy Gospel' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_Liturgy_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Hirmos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_HirmosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Hirmos' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_HirmosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Kinonikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_KinonikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Kinonikon' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_KinonikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Apolysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_ApolysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Apolysis' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_ApolysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Field1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_Field1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Field1' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_Field1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Field2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_Field2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Field2' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_Field2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dSt_Field3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedSSat._dSt_Field3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSt-Field3' in table 'DetailedSSat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedSSat._dSt_Field3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_AntiphonsNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_AntiphonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_AntiphonsNull()
            Me(Me.tableDetailedSSat._dSt_AntiphonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_IsozikonNull() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_IsozikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_IsozikonNull()
            Me(Me.tableDetailedSSat._dSt_IsozikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_Troparion1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_Troparion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_Troparion1Null()
            Me(Me.tableDetailedSSat._dSt_Troparion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_Troparion2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_Troparion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_Troparion2Null()
            Me(Me.tableDetailedSSat._dSt_Troparion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_Troparion3Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_Troparion3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_Troparion3Null()
            Me(Me.tableDetailedSSat._dSt_Troparion3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_Kondakion1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_Kondakion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dSt_Kondakion1Null()
            Me(Me.tableDetailedSSat._dSt_Kondakion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dSt_Kondakion2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedSSat._dSt_Kondakion2Column)
        End Function
        
    End Class
    
End Class
