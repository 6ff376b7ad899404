Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EothenaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _EO_Orthros_Gospel_Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableEothena._EO_Orthros_Gospel_TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EO-Orthros Gospel Text' in table 'Eothena' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEothena._EO_Orthros_Gospel_TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_EO_ReferenceNull() As Boolean
            Return Me.IsNull(Me.tableEothena._EO_ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_EO_ReferenceNull()
            Me(Me.tableEothena._EO_ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_EO_Orthros_GospelNull() As Boolean
            Return Me.IsNull(Me.tableEothena._EO_Orthros_GospelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_EO_Orthros_GospelNull()
            Me(Me.tableEothena._EO_Orthros_GospelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_EO_Orthros_Gospel_TextNull() As Boolean
            Return Me.IsNull(Me.tableEothena._EO_Orthros_Gospel_TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_EO_Orthros_Gospel_TextNull()
            Me(Me.tableEothena._EO_Orthros_Gospel_TextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LOGUsersRow
        Inherits Global.System.Data.DataRow
        
        Private tableLOGUsers As LOGUsersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLOGUsers = CType(Me.Table,LOGUsersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LOGIndex() As Integer
            Get
                Return CType(Me(Me.tableLOGUsers.LOGIndexColumn),Integer)
            End Get
            Set
                Me(Me.tableLOGUsers.LOGIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LOGDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGUsers.LOGDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGDate' in table 'LOGUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGUsers.LOGDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LOGTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGUsers.LOGTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGTime' in table 'LOGUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGUsers.LOGTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LOGUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGUsers.LOGUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGUserName' in table 'LOGUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGUsers.LOGUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LOGPCName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGUsers.LOGPCNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGPCName' in table 'LOGUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGUsers.LOGPCNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LOGOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGUsers.LOGOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGOS' in table 'LOGUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGUsers.LOGOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LOGVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGUsers.LOGVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGVersion' in table 'LOGUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGUsers.LOGVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LOGPlatform() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGUsers.LOGPlatformColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGPlatform' in table 'LOGUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGUsers.LOGPlatformColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLOGDateNull() As Boolean
            Return Me.IsNull(Me.tableLOGUsers.LOGDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLOGDateNull()
            Me(Me.tableLOGUsers.LOGDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLOGTimeNull() As Boolean
            Return Me.IsNull(Me.tableLOGUsers.LOGTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLOGTimeNull()
            Me(Me.tableLOGUsers.LOGTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLOGUserNameNull() As Boolean
            Return Me.IsNull(Me.tableLOGUsers.LOGUserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLOGUserNameNull()
            Me(Me.tableLOGUsers.LOGUserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLOGPCNameNull() As Boolean
            Return Me.IsNull(Me.tableLOGUsers.LOGPCNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLOGPCNameNull()
            Me(Me.tableLOGUsers.LOGPCNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLOGOSNull() As Boolean
            Return Me.IsNull(Me.tableLOGUsers.LOGOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLOGOSNull()
            Me(Me.tableLOGUsers.LOGOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLOGVersionNull() As Boolean
            Return Me.IsNull(Me.tableLOGUsers.LOGVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLOGVersionNull()
            Me(Me.tableLOGUsers.LOGVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLOGPlatformNull() As Boolean
            Return Me.IsNull(Me.tableLOGUsers.LOGPlatformColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLOGPlatformNull()
            Me(Me.tableLOGUsers.LOGPlatformColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MenaionRow
        Inherits Global.System.Data.DataRow
        
        Private tableMenaion As MenaionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMenaion = CType(Me.Table,MenaionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Index() As Integer
            Get
                Return CType(Me(Me.tableMenaion._M_IndexColumn),Integer)
            End Get
            Set
                Me(Me.tableMenaion._M_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Reference() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_ReferenceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Reference' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Feast() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_FeastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Feast' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_FeastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Class() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_ClassColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Class' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Orthros_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_Orthros_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Orthros Gospel' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_Orthros_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Liturgy_Type() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_Liturgy_TypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Liturgy Type' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_Liturgy_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Antiphons() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_AntiphonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Antiphons' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_AntiphonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Isozikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_IsozikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Isozikon' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_IsozikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Troparion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_Troparion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Troparion1' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_Troparion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Troparion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_Troparion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Troparion2' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_Troparion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Troparion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_Troparion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Troparion3' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_Troparion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Kondakion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_Kondakion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Kondakion1' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_Kondakion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Kondakion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_Kondakion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Kondakion2' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_Kondakion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Trisagion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_TrisagionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Trisagion' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_TrisagionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Liturgy_Epistle() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_Liturgy_EpistleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Liturgy Epistle' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_Liturgy_EpistleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Liturgy_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_Liturgy_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Liturgy Gospel' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_Liturgy_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Hirmos() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_HirmosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Hirmos' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_HirmosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Kinonikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_KinonikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Kinonikon' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_KinonikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Post_Communion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_Post_CommunionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Post Communion' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_Post_CommunionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _M_Apolysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenaion._M_ApolysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M-Apolysis' in table 'Menaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenaion._M_ApolysisColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
