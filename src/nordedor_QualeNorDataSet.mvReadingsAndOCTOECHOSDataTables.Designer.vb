Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class mvReadingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of mvReadingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As nordedor_QualeNorDataSet = New nordedor_QualeNorDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "mvReadingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OCTOECHOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of OCTOECHOSRow)
        
        Private _columnOCTO_Index As Global.System.Data.DataColumn
        
        Private _columnOCTO_Troparion As Global.System.Data.DataColumn
        
        Private _columnOCTO_Hypacoi As Global.System.Data.DataColumn
        
        Private _columnOCTO_Theotokion As Global.System.Data.DataColumn
        
        Private _columnOCTO_Kondakion As Global.System.Data.DataColumn
        
        Private _columnOCTO_Prokimenon As Global.System.Data.DataColumn
        
        Private _columnOCTO_Alleluia As Global.System.Data.DataColumn
        
        Private _columnOCTO_Kinonikon As Global.System.Data.DataColumn
        
        Private _columnOCTO_Apolysis As Global.System.Data.DataColumn
        
        Private _columnOCTO_TroparionText As Global.System.Data.DataColumn
        
        Private _columnOCTO_AntiphonsTEXT As Global.System.Data.DataColumn
        
        Private _columnOCTO_AntiphonsPRAYER As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OCTOECHOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_Index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_TroparionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_Troparion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_HypacoiColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_Hypacoi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_TheotokionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_Theotokion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_KondakionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_Kondakion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_ProkimenonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_Prokimenon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_AlleluiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_Alleluia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_KinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_Kinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_ApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_Apolysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_TroparionTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_TroparionText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_AntiphonsTEXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_AntiphonsTEXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _OCTO_AntiphonsPRAYERColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOCTO_AntiphonsPRAYER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OCTOECHOSRow
            Get
                Return CType(Me.Rows(index),OCTOECHOSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event OCTOECHOSRowChanging As OCTOECHOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event OCTOECHOSRowChanged As OCTOECHOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event OCTOECHOSRowDeleting As OCTOECHOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event OCTOECHOSRowDeleted As OCTOECHOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddOCTOECHOSRow(ByVal row As OCTOECHOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddOCTOECHOSRow(ByVal _OCTO_Index As Integer, ByVal _OCTO_Troparion As String, ByVal _OCTO_Hypacoi As String, ByVal _OCTO_Theotokion As String, ByVal _OCTO_Kondakion As String, ByVal _OCTO_Prokimenon As String, ByVal _OCTO_Alleluia As String, ByVal _OCTO_Kinonikon As String, ByVal _OCTO_Apolysis As String, ByVal _OCTO_TroparionText As String, ByVal _OCTO_AntiphonsTEXT As String, ByVal _OCTO_AntiphonsPRAYER As String) As OCTOECHOSRow
            Dim rowOCTOECHOSRow As OCTOECHOSRow = CType(Me.NewRow,OCTOECHOSRow)
            Dim columnValuesArray() As Object = New Object() {_OCTO_Index, _OCTO_Troparion, _OCTO_Hypacoi, _OCTO_Theotokion, _OCTO_Kondakion, _OCTO_Prokimenon, _OCTO_Alleluia, _OCTO_Kinonikon, _OCTO_Apolysis, _OCTO_TroparionText, _OCTO_AntiphonsTEXT, _OCTO_AntiphonsPRAYER}
            rowOCTOECHOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOCTOECHOSRow)
            Return rowOCTOECHOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_OCTO_Index(ByVal _OCTO_Index As Integer) As OCTOECHOSRow
            Return CType(Me.Rows.Find(New Object() {_OCTO_Index}),OCTOECHOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OCTOECHOSDataTable = CType(MyBase.Clone,OCTOECHOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OCTOECHOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnOCTO_Index = MyBase.Columns("OCTO-Index")
            Me._columnOCTO_Troparion = MyBase.Columns("OCTO-Troparion")
            Me._columnOCTO_Hypacoi = MyBase.Columns("OCTO-Hypacoi")
            Me._columnOCTO_Theotokion = MyBase.Columns("OCTO-Theotokion")
            Me._columnOCTO_Kondakion = MyBase.Columns("OCTO-Kondakion")
            Me._columnOCTO_Prokimenon = MyBase.Columns("OCTO-Prokimenon")
            Me._columnOCTO_Alleluia = MyBase.Columns("OCTO-Alleluia")
            Me._columnOCTO_Kinonikon = MyBase.Columns("OCTO-Kinonikon")
            Me._columnOCTO_Apolysis = MyBase.Columns("OCTO-Apolysis")
            Me._columnOCTO_TroparionText = MyBase.Columns("OCTO-TroparionText")
            Me._columnOCTO_AntiphonsTEXT = MyBase.Columns("OCTO-AntiphonsTEXT")
            Me._columnOCTO_AntiphonsPRAYER = MyBase.Columns("OCTO-AntiphonsPRAYER")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columnOCTO_Index = New Global.System.Data.DataColumn("OCTO-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_Index")
            Me._columnOCTO_Index.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-Index")
            MyBase.Columns.Add(Me._columnOCTO_Index)
            Me._columnOCTO_Troparion = New Global.System.Data.DataColumn("OCTO-Troparion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_Troparion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_Troparion")
            Me._columnOCTO_Troparion.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-Troparion")
            MyBase.Columns.Add(Me._columnOCTO_Troparion)
            Me._columnOCTO_Hypacoi = New Global.System.Data.DataColumn("OCTO-Hypacoi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_Hypacoi.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_Hypacoi")
            Me._columnOCTO_Hypacoi.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-Hypacoi")
            MyBase.Columns.Add(Me._columnOCTO_Hypacoi)
            Me._columnOCTO_Theotokion = New Global.System.Data.DataColumn("OCTO-Theotokion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_Theotokion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_Theotokion")
            Me._columnOCTO_Theotokion.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-Theotokion")
            MyBase.Columns.Add(Me._columnOCTO_Theotokion)
            Me._columnOCTO_Kondakion = New Global.System.Data.DataColumn("OCTO-Kondakion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_Kondakion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_Kondakion")
            Me._columnOCTO_Kondakion.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-Kondakion")
            MyBase.Columns.Add(Me._columnOCTO_Kondakion)
            Me._columnOCTO_Prokimenon = New Global.System.Data.DataColumn("OCTO-Prokimenon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_Prokimenon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_Prokimenon")
            Me._columnOCTO_Prokimenon.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-Prokimenon")
            MyBase.Columns.Add(Me._columnOCTO_Prokimenon)
            Me._columnOCTO_Alleluia = New Global.System.Data.DataColumn("OCTO-Alleluia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_Alleluia.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_Alleluia")
            Me._columnOCTO_Alleluia.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-Alleluia")
            MyBase.Columns.Add(Me._columnOCTO_Alleluia)
            Me._columnOCTO_Kinonikon = New Global.System.Data.DataColumn("OCTO-Kinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_Kinonikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_Kinonikon")
            Me._columnOCTO_Kinonikon.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-Kinonikon")
            MyBase.Columns.Add(Me._columnOCTO_Kinonikon)
            Me._columnOCTO_Apolysis = New Global.System.Data.DataColumn("OCTO-Apolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_Apolysis.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_Apolysis")
            Me._columnOCTO_Apolysis.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-Apolysis")
            MyBase.Columns.Add(Me._columnOCTO_Apolysis)
            Me._columnOCTO_TroparionText = New Global.System.Data.DataColumn("OCTO-TroparionText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_TroparionText.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_TroparionText")
            Me._columnOCTO_TroparionText.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-TroparionText")
            MyBase.Columns.Add(Me._columnOCTO_TroparionText)
            Me._columnOCTO_AntiphonsTEXT = New Global.System.Data.DataColumn("OCTO-AntiphonsTEXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_AntiphonsTEXT.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_AntiphonsTEXT")
            Me._columnOCTO_AntiphonsTEXT.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-AntiphonsTEXT")
            MyBase.Columns.Add(Me._columnOCTO_AntiphonsTEXT)
            Me._columnOCTO_AntiphonsPRAYER = New Global.System.Data.DataColumn("OCTO-AntiphonsPRAYER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOCTO_AntiphonsPRAYER.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOCTO_AntiphonsPRAYER")
            Me._columnOCTO_AntiphonsPRAYER.ExtendedProperties.Add("Generator_UserColumnName", "OCTO-AntiphonsPRAYER")
            MyBase.Columns.Add(Me._columnOCTO_AntiphonsPRAYER)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnOCTO_Index}, true))
            Me._columnOCTO_Index.AllowDBNull = false
            Me._columnOCTO_Index.Unique = true
            Me._columnOCTO_Troparion.MaxLength = 50
            Me._columnOCTO_Hypacoi.MaxLength = 50
            Me._columnOCTO_Theotokion.MaxLength = 50
            Me._columnOCTO_Kondakion.MaxLength = 50
            Me._columnOCTO_Prokimenon.MaxLength = 150
            Me._columnOCTO_Alleluia.MaxLength = 150
            Me._columnOCTO_Kinonikon.MaxLength = 100
            Me._columnOCTO_Apolysis.MaxLength = 200
            Me._columnOCTO_TroparionText.MaxLength = 2147483647
            Me._columnOCTO_AntiphonsTEXT.MaxLength = 2147483647
            Me._columnOCTO_AntiphonsPRAYER.MaxLength = 2147483647
        End Sub
        
    End Class
    
End Class
