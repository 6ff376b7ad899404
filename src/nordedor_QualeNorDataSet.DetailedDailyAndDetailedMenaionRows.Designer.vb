Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailedDailyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Liturgy_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_Liturgy_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Liturgy Gospel' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_Liturgy_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Hirmos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_HirmosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Hirmos' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_HirmosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Kinonikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_KinonikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Kinonikon' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_KinonikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Post_Communion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_Post_CommunionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Post Communion' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_Post_CommunionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Apolysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_ApolysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Apolysis' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_ApolysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_Antiphons_PrayerNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_Antiphons_PrayerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_Antiphons_PrayerNull()
            Me(Me.tableDetailedDaily._dD_Antiphons_PrayerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_AntiphonsNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_AntiphonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_AntiphonsNull()
            Me(Me.tableDetailedDaily._dD_AntiphonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_IsozikonNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_IsozikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_IsozikonNull()
            Me(Me.tableDetailedDaily._dD_IsozikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_Troparion1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_Troparion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_Troparion1Null()
            Me(Me.tableDetailedDaily._dD_Troparion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_Troparion2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_Troparion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_Troparion2Null()
            Me(Me.tableDetailedDaily._dD_Troparion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_TheotokionNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_TheotokionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_TheotokionNull()
            Me(Me.tableDetailedDaily._dD_TheotokionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_Kondakion1Null() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_Kondakion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_Kondakion1Null()
            Me(Me.tableDetailedDaily._dD_Kondakion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_Kondakion2Null() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_Kondakion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_Kondakion2Null()
            Me(Me.tableDetailedDaily._dD_Kondakion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_TrisagionNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_TrisagionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_TrisagionNull()
            Me(Me.tableDetailedDaily._dD_TrisagionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_ProkimenonNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_ProkimenonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_ProkimenonNull()
            Me(Me.tableDetailedDaily._dD_ProkimenonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_Liturgy_EpistleNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_Liturgy_EpistleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_Liturgy_EpistleNull()
            Me(Me.tableDetailedDaily._dD_Liturgy_EpistleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_AlleluiaNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_AlleluiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_AlleluiaNull()
            Me(Me.tableDetailedDaily._dD_AlleluiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_Liturgy_GospelNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_Liturgy_GospelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_Liturgy_GospelNull()
            Me(Me.tableDetailedDaily._dD_Liturgy_GospelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_HirmosNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_HirmosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_HirmosNull()
            Me(Me.tableDetailedDaily._dD_HirmosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_KinonikonNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_KinonikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_KinonikonNull()
            Me(Me.tableDetailedDaily._dD_KinonikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_Post_CommunionNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_Post_CommunionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_Post_CommunionNull()
            Me(Me.tableDetailedDaily._dD_Post_CommunionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_dD_ApolysisNull() As Boolean
            Return Me.IsNull(Me.tableDetailedDaily._dD_ApolysisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_dD_ApolysisNull()
            Me(Me.tableDetailedDaily._dD_ApolysisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DetailedMenaionRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetailedMenaion As DetailedMenaionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetailedMenaion = CType(Me.Table,DetailedMenaionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Index() As Integer
            Get
                Return CType(Me(Me.tableDetailedMenaion._dM_IndexColumn),Integer)
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Antiphons() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_AntiphonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Antiphons' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_AntiphonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Isozikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_IsozikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Isozikon' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_IsozikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Troparion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_Troparion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Troparion1' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_Troparion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Troparion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_Troparion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Troparion2' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_Troparion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Troparion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_Troparion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Troparion3' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_Troparion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Kondakion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_Kondakion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Kondakion1' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_Kondakion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Kondakion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_Kondakion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Kondakion2' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_Kondakion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Trisagion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_TrisagionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Trisagion' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_TrisagionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Liturgy_Epistle() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_Liturgy_EpistleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Liturgy Epistle' in table 'DetailedMenaion' is DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_Liturgy_EpistleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Liturgy_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_Liturgy_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Liturgy Gospel' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_Liturgy_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Hirmos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_HirmosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Hirmos' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_HirmosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Kinonikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_KinonikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Kinonikon' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_KinonikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Apolysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_ApolysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Apolysis' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_ApolysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Field1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_Field1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Field1' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_Field1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Field2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_Field2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Field2' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_Field2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dM_Field3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedMenaion._dM_Field3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dM-Field3' in table 'DetailedMenaion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedMenaion._dM_Field3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
