Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SpecialSaturdayRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Kondakion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_Kondakion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Kondakion2' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_Kondakion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Trisagion() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_TrisagionColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Trisagion' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_TrisagionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Liturgy_Epistle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_Liturgy_EpistleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Liturgy Epistle' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_Liturgy_EpistleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Liturgy_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_Liturgy_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Liturgy Gospel' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_Liturgy_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Hirmos() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_HirmosColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Hirmos' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_HirmosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Kinonikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_KinonikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Kinonikon' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_KinonikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Post_Communion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_Post_CommunionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Post Communion' in table 'SpecialSaturday' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_Post_CommunionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Apolysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_ApolysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Apolysis' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_ApolysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Special_Blessings() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_Special_BlessingsColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Special Blessings' in table 'SpecialSaturday' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_Special_BlessingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_ReferenceNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_ReferenceNull()
            Me(Me.tableSpecialSaturday._SSAT_ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_FeastNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_FeastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_FeastNull()
            Me(Me.tableSpecialSaturday._SSAT_FeastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_ClassNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_ClassNull()
            Me(Me.tableSpecialSaturday._SSAT_ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_Orthros_GospelNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_Orthros_GospelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_Orthros_GospelNull()
            Me(Me.tableSpecialSaturday._SSAT_Orthros_GospelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_Liturgy_TypeNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_Liturgy_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_Liturgy_TypeNull()
            Me(Me.tableSpecialSaturday._SSAT_Liturgy_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_AntiphonsNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_AntiphonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_AntiphonsNull()
            Me(Me.tableSpecialSaturday._SSAT_AntiphonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_IsozikonNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_IsozikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_IsozikonNull()
            Me(Me.tableSpecialSaturday._SSAT_IsozikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_Troparion1Null() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_Troparion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_Troparion1Null()
            Me(Me.tableSpecialSaturday._SSAT_Troparion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_Troparion2Null() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_Troparion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_Troparion2Null()
            Me(Me.tableSpecialSaturday._SSAT_Troparion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_Troparion3Null() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_Troparion3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_Troparion3Null()
            Me(Me.tableSpecialSaturday._SSAT_Troparion3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_Kondakion1Null() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_Kondakion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_Kondakion1Null()
            Me(Me.tableSpecialSaturday._SSAT_Kondakion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_Kondakion2Null() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_Kondakion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_Kondakion2Null()
            Me(Me.tableSpecialSaturday._SSAT_Kondakion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_TrisagionNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_TrisagionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_TrisagionNull()
            Me(Me.tableSpecialSaturday._SSAT_TrisagionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_Liturgy_EpistleNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_Liturgy_EpistleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_Liturgy_EpistleNull()
            Me(Me.tableSpecialSaturday._SSAT_Liturgy_EpistleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_Liturgy_GospelNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_Liturgy_GospelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_Liturgy_GospelNull()
            Me(Me.tableSpecialSaturday._SSAT_Liturgy_GospelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_HirmosNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_HirmosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_HirmosNull()
            Me(Me.tableSpecialSaturday._SSAT_HirmosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_KinonikonNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_KinonikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_KinonikonNull()
            Me(Me.tableSpecialSaturday._SSAT_KinonikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_Post_CommunionNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_Post_CommunionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_Post_CommunionNull()
            Me(Me.tableSpecialSaturday._SSAT_Post_CommunionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_ApolysisNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_ApolysisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_ApolysisNull()
            Me(Me.tableSpecialSaturday._SSAT_ApolysisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_SSAT_Special_BlessingsNull() As Boolean
            Return Me.IsNull(Me.tableSpecialSaturday._SSAT_Special_BlessingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_SSAT_Special_BlessingsNull()
            Me(Me.tableSpecialSaturday._SSAT_Special_BlessingsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SpecialSunRow
        Inherits Global.System.Data.DataRow
        
        Private tableSpecialSun As SpecialSunDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpecialSun = CType(Me.Table,SpecialSunDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Index() As Integer
            Get
                Return CType(Me(Me.tableSpecialSun._SSUN_IndexColumn),Integer)
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Reference() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_ReferenceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Reference' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Feast() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_FeastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Feast' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_FeastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Class() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_ClassColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Class' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Orthros_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_Orthros_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Orthros Gospel' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_Orthros_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Liturgy_Type() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_Liturgy_TypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Liturgy Type' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_Liturgy_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Antiphons() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_AntiphonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Antiphons' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_AntiphonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Isozikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_IsozikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Isozikon' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_IsozikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSUN_Troparion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSun._SSUN_Troparion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSUN-Troparion1' in table 'SpecialSun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSun._SSUN_Troparion1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
