Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AfterCrossDataTable
        Inherits Global.System.Data.TypedTableBase(Of AfterCrossRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AfterCrossRowDeleted As AfterCrossRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddAfterCrossRow(ByVal row As AfterCrossRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddAfterCrossRow(ByVal _AC_Index As Integer, ByVal _AC_Reference As Byte, ByVal _AC_Feast As String, ByVal _AC_Class As Byte, ByVal _AC_Short_Name As String, ByVal _AC_Description As String, ByVal _AC_Liturgy_Gospel As String, ByVal _AC_Gospel_Text As String) As AfterCrossRow
            Dim rowAfterCrossRow As AfterCrossRow = CType(Me.NewRow,AfterCrossRow)
            Dim columnValuesArray() As Object = New Object() {_AC_Index, _AC_Reference, _AC_Feast, _AC_Class, _AC_Short_Name, _AC_Description, _AC_Liturgy_Gospel, _AC_Gospel_Text}
            rowAfterCrossRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAfterCrossRow)
            Return rowAfterCrossRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_AC_Index(ByVal _AC_Index As Integer) As AfterCrossRow
            Return CType(Me.Rows.Find(New Object() {_AC_Index}),AfterCrossRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AfterCrossDataTable = CType(MyBase.Clone,AfterCrossDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AfterCrossDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnAC_Index = MyBase.Columns("AC-Index")
            Me._columnAC_Reference = MyBase.Columns("AC-Reference")
            Me._columnAC_Feast = MyBase.Columns("AC-Feast")
            Me._columnAC_Class = MyBase.Columns("AC-Class")
            Me._columnAC_Short_Name = MyBase.Columns("AC-Short Name")
            Me._columnAC_Description = MyBase.Columns("AC-Description")
            Me._columnAC_Liturgy_Gospel = MyBase.Columns("AC-Liturgy Gospel")
            Me._columnAC_Gospel_Text = MyBase.Columns("AC-Gospel_Text")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columnAC_Index = New Global.System.Data.DataColumn("AC-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAC_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAC_Index")
            Me._columnAC_Index.ExtendedProperties.Add("Generator_UserColumnName", "AC-Index")
            MyBase.Columns.Add(Me._columnAC_Index)
            Me._columnAC_Reference = New Global.System.Data.DataColumn("AC-Reference", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAC_Reference.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAC_Reference")
            Me._columnAC_Reference.ExtendedProperties.Add("Generator_UserColumnName", "AC-Reference")
            MyBase.Columns.Add(Me._columnAC_Reference)
            Me._columnAC_Feast = New Global.System.Data.DataColumn("AC-Feast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAC_Feast.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAC_Feast")
            Me._columnAC_Feast.ExtendedProperties.Add("Generator_UserColumnName", "AC-Feast")
            MyBase.Columns.Add(Me._columnAC_Feast)
            Me._columnAC_Class = New Global.System.Data.DataColumn("AC-Class", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAC_Class.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAC_Class")
            Me._columnAC_Class.ExtendedProperties.Add("Generator_UserColumnName", "AC-Class")
            MyBase.Columns.Add(Me._columnAC_Class)
            Me._columnAC_Short_Name = New Global.System.Data.DataColumn("AC-Short Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAC_Short_Name.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAC_Short_Name")
            Me._columnAC_Short_Name.ExtendedProperties.Add("Generator_UserColumnName", "AC-Short Name")
            MyBase.Columns.Add(Me._columnAC_Short_Name)
            Me._columnAC_Description = New Global.System.Data.DataColumn("AC-Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAC_Description.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAC_Description")
            Me._columnAC_Description.ExtendedProperties.Add("Generator_UserColumnName", "AC-Description")
            MyBase.Columns.Add(Me._columnAC_Description)
            Me._columnAC_Liturgy_Gospel = New Global.System.Data.DataColumn("AC-Liturgy Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAC_Liturgy_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAC_Liturgy_Gospel")
            Me._columnAC_Liturgy_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "AC-Liturgy Gospel")
            MyBase.Columns.Add(Me._columnAC_Liturgy_Gospel)
            Me._columnAC_Gospel_Text = New Global.System.Data.DataColumn("AC-Gospel_Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAC_Gospel_Text.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAC_Gospel_Text")
            Me._columnAC_Gospel_Text.ExtendedProperties.Add("Generator_UserColumnName", "AC-Gospel_Text")
            MyBase.Columns.Add(Me._columnAC_Gospel_Text)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnAC_Index}, true))
            Me._columnAC_Index.AllowDBNull = false
            Me._columnAC_Index.Unique = true
            Me._columnAC_Feast.MaxLength = 400
            Me._columnAC_Short_Name.MaxLength = 100
            Me._columnAC_Description.MaxLength = 1073741823
            Me._columnAC_Liturgy_Gospel.MaxLength = 150
            Me._columnAC_Gospel_Text.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewAfterCrossRow() As AfterCrossRow
            Return CType(Me.NewRow,AfterCrossRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AfterCrossRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AfterCrossRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AfterCrossRowChangedEvent) Is Nothing) Then
                RaiseEvent AfterCrossRowChanged(Me, New AfterCrossRowChangeEvent(CType(e.Row,AfterCrossRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AfterCrossRowChangingEvent) Is Nothing) Then
                RaiseEvent AfterCrossRowChanging(Me, New AfterCrossRowChangeEvent(CType(e.Row,AfterCrossRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AfterCrossRowDeletedEvent) Is Nothing) Then
                RaiseEvent AfterCrossRowDeleted(Me, New AfterCrossRowChangeEvent(CType(e.Row,AfterCrossRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AfterCrossRowDeletingEvent) Is Nothing) Then
                RaiseEvent AfterCrossRowDeleting(Me, New AfterCrossRowChangeEvent(CType(e.Row,AfterCrossRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveAfterCrossRow(ByVal row As AfterCrossRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "AfterCrossDataTable"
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
    Partial Public Class CalculatedTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of CalculatedTableRow)
        
        Private columnCALid As Global.System.Data.DataColumn
        
        Private columnMenaionQ As Global.System.Data.DataColumn
        
        Private columnTriodionQ As Global.System.Data.DataColumn
        
        Private columnAfterCrossQ As Global.System.Data.DataColumn
        
        Private columnDayQ As Global.System.Data.DataColumn
        
        Private columnLiturgyCAL As Global.System.Data.DataColumn
        
        Private columnIsozikonCAL As Global.System.Data.DataColumn
        
        Private columnKondakionCAL As Global.System.Data.DataColumn
        
        Private columnTrisagionQ As Global.System.Data.DataColumn
        
        Private columnHirmosCal As Global.System.Data.DataColumn
        
        Private columnApolysisCAL As Global.System.Data.DataColumn
        
        Private columnAscetismCAL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CalculatedTable"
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
        Public ReadOnly Property CALidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MenaionQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenaionQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TriodionQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTriodionQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property AfterCrossQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfterCrossQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property DayQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LiturgyCALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiturgyCAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property IsozikonCALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsozikonCAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property KondakionCALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKondakionCAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TrisagionQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrisagionQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property HirmosCalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHirmosCal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ApolysisCALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApolysisCAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property AscetismCALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAscetismCAL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CalculatedTableRow
            Get
                Return CType(Me.Rows(index),CalculatedTableRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CalculatedTableRowChanging As CalculatedTableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CalculatedTableRowChanged As CalculatedTableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CalculatedTableRowDeleting As CalculatedTableRowChangeEventHandler
        
    End Class
    
End Class
