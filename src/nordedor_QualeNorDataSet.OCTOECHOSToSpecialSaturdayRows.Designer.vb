Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OCTOECHOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableOCTOECHOS As OCTOECHOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _OCTO_Hypacoi() As String
            Get
                Try 
                    Return CType(Me(Me.tableOCTOECHOS._OCTO_HypacoiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCTO-Hypacoi' in table 'OCTOECHOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOCTOECHOS._OCTO_HypacoiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _OCTO_Theotokion() As String
            Get
                Try 
                    Return CType(Me(Me.tableOCTOECHOS._OCTO_TheotokionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCTO-Theotokion' in table 'OCTOECHOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOCTOECHOS._OCTO_TheotokionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _OCTO_Kondakion() As String
            Get
                Try 
                    Return CType(Me(Me.tableOCTOECHOS._OCTO_KondakionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCTO-Kondakion' in table 'OCTOECHOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOCTOECHOS._OCTO_KondakionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _OCTO_Prokimenon() As String
            Get
                Try 
                    Return CType(Me(Me.tableOCTOECHOS._OCTO_ProkimenonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCTO-Prokimenon' in table 'OCTOECHOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOCTOECHOS._OCTO_ProkimenonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _OCTO_Alleluia() As String
            Get
                Try 
                    Return CType(Me(Me.tableOCTOECHOS._OCTO_AlleluiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCTO-Alleluia' in table 'OCTOECHOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOCTOECHOS._OCTO_AlleluiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _OCTO_Kinonikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableOCTOECHOS._OCTO_KinonikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCTO-Kinonikon' in table 'OCTOECHOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOCTOECHOS._OCTO_KinonikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _OCTO_Apolysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableOCTOECHOS._OCTO_ApolysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCTO-Apolysis' in table 'OCTOECHOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOCTOECHOS._OCTO_ApolysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _OCTO_TroparionText() As String
            Get
                Try 
                    Return CType(Me(Me.tableOCTOECHOS._OCTO_TroparionTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCTO-TroparionText' in table 'OCTOECHOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOCTOECHOS._OCTO_TroparionTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _OCTO_AntiphonsTEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableOCTOECHOS._OCTO_AntiphonsTEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCTO-AntiphonsTEXT' in table 'OCTOECHOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOCTOECHOS._OCTO_AntiphonsTEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _OCTO_AntiphonsPRAYER() As String
            Get
                Try 
                    Return CType(Me(Me.tableOCTOECHOS._OCTO_AntiphonsPRAYERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCTO-AntiphonsPRAYER' in table 'OCTOECHOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOCTOECHOS._OCTO_AntiphonsPRAYERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_OCTO_TroparionNull() As Boolean
            Return Me.IsNull(Me.tableOCTOECHOS._OCTO_TroparionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_OCTO_TroparionNull()
            Me(Me.tableOCTOECHOS._OCTO_TroparionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_OCTO_HypacoiNull() As Boolean
            Return Me.IsNull(Me.tableOCTOECHOS._OCTO_HypacoiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_OCTO_HypacoiNull()
            Me(Me.tableOCTOECHOS._OCTO_HypacoiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_OCTO_TheotokionNull() As Boolean
            Return Me.IsNull(Me.tableOCTOECHOS._OCTO_TheotokionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_OCTO_TheotokionNull()
            Me(Me.tableOCTOECHOS._OCTO_TheotokionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_OCTO_KondakionNull() As Boolean
            Return Me.IsNull(Me.tableOCTOECHOS._OCTO_KondakionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_OCTO_KondakionNull()
            Me(Me.tableOCTOECHOS._OCTO_KondakionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_OCTO_ProkimenonNull() As Boolean
            Return Me.IsNull(Me.tableOCTOECHOS._OCTO_ProkimenonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_OCTO_ProkimenonNull()
            Me(Me.tableOCTOECHOS._OCTO_ProkimenonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_OCTO_AlleluiaNull() As Boolean
            Return Me.IsNull(Me.tableOCTOECHOS._OCTO_AlleluiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_OCTO_AlleluiaNull()
            Me(Me.tableOCTOECHOS._OCTO_AlleluiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_OCTO_KinonikonNull() As Boolean
            Return Me.IsNull(Me.tableOCTOECHOS._OCTO_KinonikonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_OCTO_KinonikonNull()
            Me(Me.tableOCTOECHOS._OCTO_KinonikonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_OCTO_ApolysisNull() As Boolean
            Return Me.IsNull(Me.tableOCTOECHOS._OCTO_ApolysisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_OCTO_ApolysisNull()
            Me(Me.tableOCTOECHOS._OCTO_ApolysisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_OCTO_TroparionTextNull() As Boolean
            Return Me.IsNull(Me.tableOCTOECHOS._OCTO_TroparionTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_OCTO_TroparionTextNull()
            Me(Me.tableOCTOECHOS._OCTO_TroparionTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_OCTO_AntiphonsTEXTNull() As Boolean
            Return Me.IsNull(Me.tableOCTOECHOS._OCTO_AntiphonsTEXTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_OCTO_AntiphonsTEXTNull()
            Me(Me.tableOCTOECHOS._OCTO_AntiphonsTEXTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Is_OCTO_AntiphonsPRAYERNull() As Boolean
            Return Me.IsNull(Me.tableOCTOECHOS._OCTO_AntiphonsPRAYERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Set_OCTO_AntiphonsPRAYERNull()
            Me(Me.tableOCTOECHOS._OCTO_AntiphonsPRAYERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SimilarCodeTankRow
        Inherits Global.System.Data.DataRow
        
        Private tableSimilarCodeTank As SimilarCodeTankDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSimilarCodeTank = CType(Me.Table,SimilarCodeTankDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Index() As Integer
            Get
                Return CType(Me(Me.tableSimilarCodeTank.IndexColumn),Integer)
            End Get
            Set
                Me(Me.tableSimilarCodeTank.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property RecordDate() As Date
            Get
                Return CType(Me(Me.tableSimilarCodeTank.RecordDateColumn),Date)
            End Get
            Set
                Me(Me.tableSimilarCodeTank.RecordDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SimilarCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSimilarCodeTank.SimilarCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SimilarCode' in table 'SimilarCodeTank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSimilarCodeTank.SimilarCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSimilarCodeNull() As Boolean
            Return Me.IsNull(Me.tableSimilarCodeTank.SimilarCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSimilarCodeNull()
            Me(Me.tableSimilarCodeTank.SimilarCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SpecialSaturdayRow
        Inherits Global.System.Data.DataRow
        
        Private tableSpecialSaturday As SpecialSaturdayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpecialSaturday = CType(Me.Table,SpecialSaturdayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Index() As Integer
            Get
                Return CType(Me(Me.tableSpecialSaturday._SSAT_IndexColumn),Integer)
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Reference() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_ReferenceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Reference' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Feast() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_FeastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Feast' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_FeastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Class() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_ClassColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Class' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Orthros_Gospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_Orthros_GospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Orthros Gospel' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_Orthros_GospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Liturgy_Type() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_Liturgy_TypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Liturgy Type' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_Liturgy_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Antiphons() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_AntiphonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Antiphons' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_AntiphonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Isozikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_IsozikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Isozikon' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_IsozikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Troparion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_Troparion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Troparion1' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_Troparion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Troparion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_Troparion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Troparion2' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_Troparion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Troparion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_Troparion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Troparion3' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_Troparion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property _SSAT_Kondakion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialSaturday._SSAT_Kondakion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSAT-Kondakion1' in table 'SpecialSaturday' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialSaturday._SSAT_Kondakion1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
