Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TriodionDataTable
        Inherits Global.System.Data.TypedTableBase(Of TriodionRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columnT_Index = New Global.System.Data.DataColumn("T-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Index")
            Me._columnT_Index.ExtendedProperties.Add("Generator_UserColumnName", "T-Index")
            MyBase.Columns.Add(Me._columnT_Index)
            Me._columnT_Reference = New Global.System.Data.DataColumn("T-Reference", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Reference.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Reference")
            Me._columnT_Reference.ExtendedProperties.Add("Generator_UserColumnName", "T-Reference")
            MyBase.Columns.Add(Me._columnT_Reference)
            Me._columnT_Feast = New Global.System.Data.DataColumn("T-Feast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Feast.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Feast")
            Me._columnT_Feast.ExtendedProperties.Add("Generator_UserColumnName", "T-Feast")
            MyBase.Columns.Add(Me._columnT_Feast)
            Me._columnT_Class = New Global.System.Data.DataColumn("T-Class", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Class.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Class")
            Me._columnT_Class.ExtendedProperties.Add("Generator_UserColumnName", "T-Class")
            MyBase.Columns.Add(Me._columnT_Class)
            Me._columnT_Orthros_Gospel = New Global.System.Data.DataColumn("T-Orthros Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Orthros_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Orthros_Gospel")
            Me._columnT_Orthros_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "T-Orthros Gospel")
            MyBase.Columns.Add(Me._columnT_Orthros_Gospel)
            Me._columnT_Liturgy_Type = New Global.System.Data.DataColumn("T-Liturgy Type", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Liturgy_Type.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Liturgy_Type")
            Me._columnT_Liturgy_Type.ExtendedProperties.Add("Generator_UserColumnName", "T-Liturgy Type")
            MyBase.Columns.Add(Me._columnT_Liturgy_Type)
            Me._columnT_Antiphons = New Global.System.Data.DataColumn("T-Antiphons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Antiphons.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Antiphons")
            Me._columnT_Antiphons.ExtendedProperties.Add("Generator_UserColumnName", "T-Antiphons")
            MyBase.Columns.Add(Me._columnT_Antiphons)
            Me._columnT_Isozikon = New Global.System.Data.DataColumn("T-Isozikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Isozikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Isozikon")
            Me._columnT_Isozikon.ExtendedProperties.Add("Generator_UserColumnName", "T-Isozikon")
            MyBase.Columns.Add(Me._columnT_Isozikon)
            Me._columnT_Troparion1 = New Global.System.Data.DataColumn("T-Troparion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Troparion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Troparion1")
            Me._columnT_Troparion1.ExtendedProperties.Add("Generator_UserColumnName", "T-Troparion1")
            MyBase.Columns.Add(Me._columnT_Troparion1)
            Me._columnT_Troparion2 = New Global.System.Data.DataColumn("T-Troparion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Troparion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Troparion2")
            Me._columnT_Troparion2.ExtendedProperties.Add("Generator_UserColumnName", "T-Troparion2")
            MyBase.Columns.Add(Me._columnT_Troparion2)
            Me._columnT_Troparion3 = New Global.System.Data.DataColumn("T-Troparion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Troparion3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Troparion3")
            Me._columnT_Troparion3.ExtendedProperties.Add("Generator_UserColumnName", "T-Troparion3")
            MyBase.Columns.Add(Me._columnT_Troparion3)
            Me._columnT_Kondakion1 = New Global.System.Data.DataColumn("T-Kondakion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Kondakion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Kondakion1")
            Me._columnT_Kondakion1.ExtendedProperties.Add("Generator_UserColumnName", "T-Kondakion1")
            MyBase.Columns.Add(Me._columnT_Kondakion1)
            Me._columnT_Kondakion2 = New Global.System.Data.DataColumn("T-Kondakion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Kondakion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Kondakion2")
            Me._columnT_Kondakion2.ExtendedProperties.Add("Generator_UserColumnName", "T-Kondakion2")
            MyBase.Columns.Add(Me._columnT_Kondakion2)
            Me._columnT_Trisagion = New Global.System.Data.DataColumn("T-Trisagion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Trisagion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Trisagion")
            Me._columnT_Trisagion.ExtendedProperties.Add("Generator_UserColumnName", "T-Trisagion")
            MyBase.Columns.Add(Me._columnT_Trisagion)
            Me._columnT_Liturgy_Epistle = New Global.System.Data.DataColumn("T-Liturgy Epistle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Liturgy_Epistle.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Liturgy_Epistle")
            Me._columnT_Liturgy_Epistle.ExtendedProperties.Add("Generator_UserColumnName", "T-Liturgy Epistle")
            MyBase.Columns.Add(Me._columnT_Liturgy_Epistle)
            Me._columnT_Liturgy_Gospel = New Global.System.Data.DataColumn("T-Liturgy Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Liturgy_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Liturgy_Gospel")
            Me._columnT_Liturgy_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "T-Liturgy Gospel")
            MyBase.Columns.Add(Me._columnT_Liturgy_Gospel)
            Me._columnT_Hirmos = New Global.System.Data.DataColumn("T-Hirmos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Hirmos.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Hirmos")
            Me._columnT_Hirmos.ExtendedProperties.Add("Generator_UserColumnName", "T-Hirmos")
            MyBase.Columns.Add(Me._columnT_Hirmos)
            Me._columnT_Kinonikon = New Global.System.Data.DataColumn("T-Kinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Kinonikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Kinonikon")
            Me._columnT_Kinonikon.ExtendedProperties.Add("Generator_UserColumnName", "T-Kinonikon")
            MyBase.Columns.Add(Me._columnT_Kinonikon)
            Me._columnT_Post_Communion = New Global.System.Data.DataColumn("T-Post Communion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Post_Communion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Post_Communion")
            Me._columnT_Post_Communion.ExtendedProperties.Add("Generator_UserColumnName", "T-Post Communion")
            MyBase.Columns.Add(Me._columnT_Post_Communion)
            Me._columnT_Apolysis = New Global.System.Data.DataColumn("T-Apolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Apolysis.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Apolysis")
            Me._columnT_Apolysis.ExtendedProperties.Add("Generator_UserColumnName", "T-Apolysis")
            MyBase.Columns.Add(Me._columnT_Apolysis)
            Me._columnT_Special_Blessings = New Global.System.Data.DataColumn("T-Special Blessings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnT_Special_Blessings.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnT_Special_Blessings")
            Me._columnT_Special_Blessings.ExtendedProperties.Add("Generator_UserColumnName", "T-Special Blessings")
            MyBase.Columns.Add(Me._columnT_Special_Blessings)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnT_Index}, true))
            Me._columnT_Index.AllowDBNull = false
            Me._columnT_Index.Unique = true
            Me._columnT_Feast.MaxLength = 400
            Me._columnT_Orthros_Gospel.MaxLength = 150
            Me._columnT_Antiphons.MaxLength = 150
            Me._columnT_Isozikon.MaxLength = 150
            Me._columnT_Troparion1.MaxLength = 150
            Me._columnT_Troparion2.MaxLength = 150
            Me._columnT_Troparion3.MaxLength = 150
            Me._columnT_Kondakion1.MaxLength = 150
            Me._columnT_Kondakion2.MaxLength = 150
            Me._columnT_Trisagion.MaxLength = 150
            Me._columnT_Liturgy_Epistle.MaxLength = 150
            Me._columnT_Liturgy_Gospel.MaxLength = 150
            Me._columnT_Hirmos.MaxLength = 150
            Me._columnT_Kinonikon.MaxLength = 150
            Me._columnT_Post_Communion.MaxLength = 150
            Me._columnT_Apolysis.MaxLength = 150
            Me._columnT_Special_Blessings.MaxLength = 700
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewTriodionRow() As TriodionRow
            Return CType(Me.NewRow,TriodionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TriodionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TriodionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TriodionRowChanged(Me, New TriodionRowChangeEvent(CType(e.Row,TriodionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TriodionRowChanging(Me, New TriodionRowChangeEvent(CType(e.Row,TriodionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TriodionRowDeleted(Me, New TriodionRowChangeEvent(CType(e.Row,TriodionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TriodionRowDeleting(Me, New TriodionRowChangeEvent(CType(e.Row,TriodionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveTriodionRow(ByVal row As TriodionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As nordedor_QualeNorDataSet = New nordedor_QualeNorDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TriodionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class TRISAGIONtextDataTable
        Inherits Global.System.Data.TypedTableBase(Of TRISAGIONtextRow)
        
        Private columnindex As Global.System.Data.DataColumn
        
        Private columnTrisagionINDEX As Global.System.Data.DataColumn
        
        Private columnTrisagionTXT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRISAGIONtext"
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
        Public ReadOnly Property indexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TrisagionINDEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrisagionINDEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TrisagionTXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrisagionTXT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRISAGIONtextRow
            Get
                Return CType(Me.Rows(index),TRISAGIONtextRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TRISAGIONtextRowChanging As TRISAGIONtextRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TRISAGIONtextRowChanged As TRISAGIONtextRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TRISAGIONtextRowDeleting As TRISAGIONtextRowChangeEventHandler
        
    End Class
    
End Class
