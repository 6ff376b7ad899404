Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DailyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _D_Trisagion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily._D_TrisagionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D-Trisagion' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily._D_TrisagionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _D_Prokimenon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily._D_ProkimenonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D-Prokimenon' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily._D_ProkimenonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _D_Liturgy_Epistle() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily._D_Liturgy_EpistleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D-Liturgy Epistle' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily._D_Liturgy_EpistleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _D_Alleluia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily._D_AlleluiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D-Alleluia' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily._D_AlleluiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _D_Liturgy_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily._D_Liturgy_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D-Liturgy Gospel' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily._D_Liturgy_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _D_Hirmos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily._D_HirmosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D-Hirmos' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily._D_HirmosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _D_Kinonikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily._D_KinonikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D-Kinonikon' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily._D_KinonikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _D_Post_Communion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily._D_Post_CommunionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D-Post Communion' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily._D_Post_CommunionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _D_Apolysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily._D_ApolysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D-Apolysis' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily._D_ApolysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_ReferenceNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_ReferenceNull()
            Me(Me.tableDaily._D_ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_Antiphons_PrayerNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_Antiphons_PrayerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_Antiphons_PrayerNull()
            Me(Me.tableDaily._D_Antiphons_PrayerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_AntiphonsNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_AntiphonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_AntiphonsNull()
            Me(Me.tableDaily._D_AntiphonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_IsozikonNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_IsozikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_IsozikonNull()
            Me(Me.tableDaily._D_IsozikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_Troparion1Null() As Boolean
            Return Me.IsNull(Me.tableDaily._D_Troparion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_Troparion1Null()
            Me(Me.tableDaily._D_Troparion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_Troparion2Null() As Boolean
            Return Me.IsNull(Me.tableDaily._D_Troparion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_Troparion2Null()
            Me(Me.tableDaily._D_Troparion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_TheotokionNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_TheotokionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_TheotokionNull()
            Me(Me.tableDaily._D_TheotokionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_Kondakion1Null() As Boolean
            Return Me.IsNull(Me.tableDaily._D_Kondakion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_Kondakion1Null()
            Me(Me.tableDaily._D_Kondakion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_Kondakion2Null() As Boolean
            Return Me.IsNull(Me.tableDaily._D_Kondakion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_Kondakion2Null()
            Me(Me.tableDaily._D_Kondakion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_TrisagionNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_TrisagionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_TrisagionNull()
            Me(Me.tableDaily._D_TrisagionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_ProkimenonNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_ProkimenonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_ProkimenonNull()
            Me(Me.tableDaily._D_ProkimenonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_Liturgy_EpistleNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_Liturgy_EpistleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_Liturgy_EpistleNull()
            Me(Me.tableDaily._D_Liturgy_EpistleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_AlleluiaNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_AlleluiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_AlleluiaNull()
            Me(Me.tableDaily._D_AlleluiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_Liturgy_GospelNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_Liturgy_GospelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_Liturgy_GospelNull()
            Me(Me.tableDaily._D_Liturgy_GospelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_HirmosNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_HirmosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_HirmosNull()
            Me(Me.tableDaily._D_HirmosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_KinonikonNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_KinonikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_KinonikonNull()
            Me(Me.tableDaily._D_KinonikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_Post_CommunionNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_Post_CommunionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_Post_CommunionNull()
            Me(Me.tableDaily._D_Post_CommunionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_D_ApolysisNull() As Boolean
            Return Me.IsNull(Me.tableDaily._D_ApolysisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_D_ApolysisNull()
            Me(Me.tableDaily._D_ApolysisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DetailedDailyRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetailedDaily As DetailedDailyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetailedDaily = CType(Me.Table,DetailedDailyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Index() As Integer
            Get
                Return CType(Me(Me.tableDetailedDaily._dD_IndexColumn),Integer)
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Antiphons_Prayer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_Antiphons_PrayerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Antiphons Prayer' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_Antiphons_PrayerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Antiphons() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_AntiphonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Antiphons' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_AntiphonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Isozikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_IsozikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Isozikon' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_IsozikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Troparion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_Troparion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Troparion1' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_Troparion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Troparion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_Troparion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Troparion2' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_Troparion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Theotokion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_TheotokionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Theotokion' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_TheotokionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Kondakion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_Kondakion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Kondakion1' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_Kondakion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Kondakion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_Kondakion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Kondakion2' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_Kondakion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Trisagion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_TrisagionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Trisagion' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_TrisagionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Prokimenon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_ProkimenonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Prokimenon' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_ProkimenonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Liturgy_Epistle() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_Liturgy_EpistleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Liturgy Epistle' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_Liturgy_EpistleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _dD_Alleluia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailedDaily._dD_AlleluiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dD-Alleluia' in table 'DetailedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailedDaily._dD_AlleluiaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
