Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SpecialSunRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Troparion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_Troparion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Troparion2' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_Troparion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Troparion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_Troparion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Troparion3' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_Troparion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Kondakion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_Kondakion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Kondakion1' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_Kondakion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Kondakion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_Kondakion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Kondakion2' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_Kondakion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Trisagion() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_TrisagionColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Trisagion' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_TrisagionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Liturgy_Epistle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_Liturgy_EpistleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Liturgy Epistle' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_Liturgy_EpistleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Liturgy_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_Liturgy_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Liturgy Gospel' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_Liturgy_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Hirmos() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_HirmosColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Hirmos' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_HirmosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Kinonikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_KinonikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Kinonikon' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_KinonikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Post_Communion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_Post_CommunionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Post Communion' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_Post_CommunionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Apolysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_ApolysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Apolysis' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_ApolysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Special_Blessings() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_Special_BlessingsColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Special Blessings' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_Special_BlessingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_ReferenceNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_ReferenceNull()
            Me(Me.tableSpecialSun._SSUN_ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_FeastNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_FeastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_FeastNull()
            Me(Me.tableSpecialSun._SSUN_FeastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_ClassNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_ClassNull()
            Me(Me.tableSpecialSun._SSUN_ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_Orthros_GospelNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_Orthros_GospelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_Orthros_GospelNull()
            Me(Me.tableSpecialSun._SSUN_Orthros_GospelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_Liturgy_TypeNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_Liturgy_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_Liturgy_TypeNull()
            Me(Me.tableSpecialSun._SSUN_Liturgy_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_AntiphonsNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_AntiphonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_AntiphonsNull()
            Me(Me.tableSpecialSun._SSUN_AntiphonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_IsozikonNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_IsozikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_IsozikonNull()
            Me(Me.tableSpecialSun._SSUN_IsozikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_Troparion1Null() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_Troparion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_Troparion1Null()
            Me(Me.tableSpecialSun._SSUN_Troparion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_Troparion2Null() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_Troparion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_Troparion2Null()
            Me(Me.tableSpecialSun._SSUN_Troparion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_Troparion3Null() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_Troparion3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_Troparion3Null()
            Me(Me.tableSpecialSun._SSUN_Troparion3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_Kondakion1Null() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_Kondakion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_Kondakion1Null()
            Me(Me.tableSpecialSun._SSUN_Kondakion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_Kondakion2Null() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_Kondakion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_Kondakion2Null()
            Me(Me.tableSpecialSun._SSUN_Kondakion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_TrisagionNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_TrisagionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_TrisagionNull()
            Me(Me.tableSpecialSun._SSUN_TrisagionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_Liturgy_EpistleNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_Liturgy_EpistleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_Liturgy_EpistleNull()
            Me(Me.tableSpecialSun._SSUN_Liturgy_EpistleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_Liturgy_GospelNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_Liturgy_GospelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_Liturgy_GospelNull()
            Me(Me.tableSpecialSun._SSUN_Liturgy_GospelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_HirmosNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_HirmosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_HirmosNull()
            Me(Me.tableSpecialSun._SSUN_HirmosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_KinonikonNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_KinonikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_KinonikonNull()
            Me(Me.tableSpecialSun._SSUN_KinonikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_Post_CommunionNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_Post_CommunionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_Post_CommunionNull()
            Me(Me.tableSpecialSun._SSUN_Post_CommunionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_ApolysisNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_ApolysisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_ApolysisNull()
            Me(Me.tableSpecialSun._SSUN_ApolysisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSUN_Special_BlessingsNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSun._SSUN_Special_BlessingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSUN_Special_BlessingsNull()
            Me(Me.tableSpecialSun._SSUN_Special_BlessingsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SSnReadingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSSnReadings As SSnReadingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSSnReadings = CType(Me.Table,SSnReadingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SSnIndex() As Integer
            Get
                Return CType(Me(Me.tableSSnReadings.SSnIndexColumn),Integer)
            End Get
            Set
                Me(Me.tableSSnReadings.SSnIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SSnReading1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSnReadings.SSnReading1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSnReading1' in table 'SSnReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSnReadings.SSnReading1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SSnReading2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSnReadings.SSnReading2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSnReading2' in table 'SSnReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSnReadings.SSnReading2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SSnReading3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSnReadings.SSnReading3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSnReading3' in table 'SSnReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSnReadings.SSnReading3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SSnReading4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSnReadings.SSnReading4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSnReading4' in table 'SSnReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSnReadings.SSnReading4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SSnReading5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSnReadings.SSnReading5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSnReading5' in table 'SSnReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSnReadings.SSnReading5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SSnReading6() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSnReadings.SSnReading6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSnReading6' in table 'SSnReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSnReadings.SSnReading6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
