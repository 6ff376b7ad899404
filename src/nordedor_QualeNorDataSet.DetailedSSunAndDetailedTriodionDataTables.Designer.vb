Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailedSSunDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailedSSunRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedSSunRowChanged As DetailedSSunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedSSunRowDeleting As DetailedSSunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedSSunRowDeleted As DetailedSSunRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddDetailedSSunRow(ByVal row As DetailedSSunRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddDetailedSSunRow( _
                    ByVal _dSS_Index As Integer,  _
                    ByVal _dSS_Antiphons As String,  _
                    ByVal _dSS_Isozikon As String,  _
                    ByVal _dSS_Troparion1 As String,  _
                    ByVal _dSS_Troparion2 As String,  _
                    ByVal _dSS_Troparion3 As String,  _
                    ByVal _dSS_Kondakion1 As String,  _
                    ByVal _dSS_Kondakion2 As String,  _
                    ByVal _dSS_Trisagion As String,  _
                    ByVal _dSS_Liturgy_Epistle As String,  _
                    ByVal _dSS_Liturgy_Gospel As String,  _
                    ByVal _dSS_Hirmos As String,  _
                    ByVal _dSS_Kinonikon As String,  _
                    ByVal _dSS_Apolysis As String,  _
                    ByVal _dSS_Field1 As String,  _
                    ByVal _dSS_Field2 As String,  _
                    ByVal _dSS_Field3 As String) As DetailedSSunRow
            Dim rowDetailedSSunRow As DetailedSSunRow = CType(Me.NewRow,DetailedSSunRow)
            Dim columnValuesArray() As Object = New Object() {_dSS_Index, _dSS_Antiphons, _dSS_Isozikon, _dSS_Troparion1, _dSS_Troparion2, _dSS_Troparion3, _dSS_Kondakion1, _dSS_Kondakion2, _dSS_Trisagion, _dSS_Liturgy_Epistle, _dSS_Liturgy_Gospel, _dSS_Hirmos, _dSS_Kinonikon, _dSS_Apolysis, _dSS_Field1, _dSS_Field2, _dSS_Field3}
            rowDetailedSSunRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetailedSSunRow)
            Return rowDetailedSSunRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_dSS_Index(ByVal _dSS_Index As Integer) As DetailedSSunRow
            Return CType(Me.Rows.Find(New Object() {_dSS_Index}),DetailedSSunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetailedSSunDataTable = CType(MyBase.Clone,DetailedSSunDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetailedSSunDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columndSS_Index = MyBase.Columns("dSS-Index")
            Me._columndSS_Antiphons = MyBase.Columns("dSS-Antiphons")
            Me._columndSS_Isozikon = MyBase.Columns("dSS-Isozikon")
            Me._columndSS_Troparion1 = MyBase.Columns("dSS-Troparion1")
            Me._columndSS_Troparion2 = MyBase.Columns("dSS-Troparion2")
            Me._columndSS_Troparion3 = MyBase.Columns("dSS-Troparion3")
            Me._columndSS_Kondakion1 = MyBase.Columns("dSS-Kondakion1")
            Me._columndSS_Kondakion2 = MyBase.Columns("dSS-Kondakion2")
            Me._columndSS_Trisagion = MyBase.Columns("dSS-Trisagion")
            Me._columndSS_Liturgy_Epistle = MyBase.Columns("dSS-Liturgy Epistle")
            Me._columndSS_Liturgy_Gospel = MyBase.Columns("dSS-Liturgy Gospel")
            Me._columndSS_Hirmos = MyBase.Columns("dSS-Hirmos")
            Me._columndSS_Kinonikon = MyBase.Columns("dSS-Kinonikon")
            Me._columndSS_Apolysis = MyBase.Columns("dSS-Apolysis")
            Me._columndSS_Field1 = MyBase.Columns("dSS-Field1")
            Me._columndSS_Field2 = MyBase.Columns("dSS-Field2")
            Me._columndSS_Field3 = MyBase.Columns("dSS-Field3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columndSS_Index = New Global.System.Data.DataColumn("dSS-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Index")
            Me._columndSS_Index.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Index")
            MyBase.Columns.Add(Me._columndSS_Index)
            Me._columndSS_Antiphons = New Global.System.Data.DataColumn("dSS-Antiphons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Antiphons.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Antiphons")
            Me._columndSS_Antiphons.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Antiphons")
            MyBase.Columns.Add(Me._columndSS_Antiphons)
            Me._columndSS_Isozikon = New Global.System.Data.DataColumn("dSS-Isozikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Isozikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Isozikon")
            Me._columndSS_Isozikon.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Isozikon")
            MyBase.Columns.Add(Me._columndSS_Isozikon)
            Me._columndSS_Troparion1 = New Global.System.Data.DataColumn("dSS-Troparion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Troparion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Troparion1")
            Me._columndSS_Troparion1.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Troparion1")
            MyBase.Columns.Add(Me._columndSS_Troparion1)
            Me._columndSS_Troparion2 = New Global.System.Data.DataColumn("dSS-Troparion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Troparion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Troparion2")
            Me._columndSS_Troparion2.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Troparion2")
            MyBase.Columns.Add(Me._columndSS_Troparion2)
            Me._columndSS_Troparion3 = New Global.System.Data.DataColumn("dSS-Troparion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Troparion3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Troparion3")
            Me._columndSS_Troparion3.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Troparion3")
            MyBase.Columns.Add(Me._columndSS_Troparion3)
            Me._columndSS_Kondakion1 = New Global.System.Data.DataColumn("dSS-Kondakion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Kondakion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Kondakion1")
            Me._columndSS_Kondakion1.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Kondakion1")
            MyBase.Columns.Add(Me._columndSS_Kondakion1)
            Me._columndSS_Kondakion2 = New Global.System.Data.DataColumn("dSS-Kondakion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Kondakion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Kondakion2")
            Me._columndSS_Kondakion2.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Kondakion2")
            MyBase.Columns.Add(Me._columndSS_Kondakion2)
            Me._columndSS_Trisagion = New Global.System.Data.DataColumn("dSS-Trisagion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Trisagion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Trisagion")
            Me._columndSS_Trisagion.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Trisagion")
            MyBase.Columns.Add(Me._columndSS_Trisagion)
            Me._columndSS_Liturgy_Epistle = New Global.System.Data.DataColumn("dSS-Liturgy Epistle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Liturgy_Epistle.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Liturgy_Epistle")
            Me._columndSS_Liturgy_Epistle.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Liturgy Epistle")
            MyBase.Columns.Add(Me._columndSS_Liturgy_Epistle)
            Me._columndSS_Liturgy_Gospel = New Global.System.Data.DataColumn("dSS-Liturgy Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Liturgy_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Liturgy_Gospel")
            Me._columndSS_Liturgy_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Liturgy Gospel")
            MyBase.Columns.Add(Me._columndSS_Liturgy_Gospel)
            Me._columndSS_Hirmos = New Global.System.Data.DataColumn("dSS-Hirmos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Hirmos.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Hirmos")
            Me._columndSS_Hirmos.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Hirmos")
            MyBase.Columns.Add(Me._columndSS_Hirmos)
            Me._columndSS_Kinonikon = New Global.System.Data.DataColumn("dSS-Kinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Kinonikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Kinonikon")
            Me._columndSS_Kinonikon.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Kinonikon")
            MyBase.Columns.Add(Me._columndSS_Kinonikon)
            Me._columndSS_Apolysis = New Global.System.Data.DataColumn("dSS-Apolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Apolysis.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Apolysis")
            Me._columndSS_Apolysis.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Apolysis")
            MyBase.Columns.Add(Me._columndSS_Apolysis)
            Me._columndSS_Field1 = New Global.System.Data.DataColumn("dSS-Field1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Field1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Field1")
            Me._columndSS_Field1.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Field1")
            MyBase.Columns.Add(Me._columndSS_Field1)
            Me._columndSS_Field2 = New Global.System.Data.DataColumn("dSS-Field2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Field2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Field2")
            Me._columndSS_Field2.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Field2")
            MyBase.Columns.Add(Me._columndSS_Field2)
            Me._columndSS_Field3 = New Global.System.Data.DataColumn("dSS-Field3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSS_Field3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSS_Field3")
            Me._columndSS_Field3.ExtendedProperties.Add("Generator_UserColumnName", "dSS-Field3")
            MyBase.Columns.Add(Me._columndSS_Field3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columndSS_Index}, true))
            Me._columndSS_Index.AllowDBNull = false
            Me._columndSS_Index.Unique = true
            Me._columndSS_Antiphons.MaxLength = 2147483647
            Me._columndSS_Isozikon.MaxLength = 2147483647
            Me._columndSS_Troparion1.MaxLength = 2147483647
            Me._columndSS_Troparion2.MaxLength = 2147483647
            Me._columndSS_Troparion3.MaxLength = 2147483647
            Me._columndSS_Kondakion1.MaxLength = 2147483647
            Me._columndSS_Kondakion2.MaxLength = 2147483647
            Me._columndSS_Trisagion.MaxLength = 2147483647
            Me._columndSS_Liturgy_Epistle.MaxLength = 2147483647
            Me._columndSS_Liturgy_Gospel.MaxLength = 2147483647
            Me._columndSS_Hirmos.MaxLength = 2147483647
            Me._columndSS_Kinonikon.MaxLength = 2147483647
            Me._columndSS_Apolysis.MaxLength = 2147483647
            Me._columndSS_Field1.MaxLength = 2147483647
            Me._columndSS_Field2.MaxLength = 2147483647
            Me._columndSS_Field3.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewDetailedSSunRow() As DetailedSSunRow
            Return CType(Me.NewRow,DetailedSSunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetailedSSunRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetailedSSunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DetailedSSunRowChanged(Me, New DetailedSSunRowChangeEvent(CType(e.Row,DetailedSSunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DetailedSSunRowChanging(Me, New DetailedSSunRowChangeEvent(CType(e.Row,DetailedSSunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DetailedSSunRowDeleted(Me, New DetailedSSunRowChangeEvent(CType(e.Row,DetailedSSunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DetailedSSunRowDeleting(Me, New DetailedSSunRowChangeEvent(CType(e.Row,DetailedSSunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveDetailedSSunRow(ByVal row As DetailedSSunRow)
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
            attribute2.FixedValue = "DetailedSSunDataTable"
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
    Partial Public Class DetailedTriodionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailedTriodionRow)
        
        Private _columndt_Index As Global.System.Data.DataColumn
        
        Private _columndt_Antiphons As Global.System.Data.DataColumn
        
        Private _columndt_Isozikon As Global.System.Data.DataColumn
        
        Private _columndt_Troparion1 As Global.System.Data.DataColumn
        
        Private _columndt_Troparion2 As Global.System.Data.DataColumn
        
        Private _columndt_Troparion3 As Global.System.Data.DataColumn
        
        Private _columndt_Kondakion1 As Global.System.Data.DataColumn
        
        Private _columndt_Kondakion2 As Global.System.Data.DataColumn
        
        Private _columndt_Trisagion As Global.System.Data.DataColumn
        
        Private _columndt_Liturgy_Epistle As Global.System.Data.DataColumn
        
        Private _columndt_Liturgy_Gospel As Global.System.Data.DataColumn
        
        Private _columndt_Hirmos As Global.System.Data.DataColumn
        
        Private _columndt_Kinonikon As Global.System.Data.DataColumn
        
        Private _columndt_Apolysis As Global.System.Data.DataColumn
        
        Private _columndt_Field1 As Global.System.Data.DataColumn
        
        Private _columndt_Field2 As Global.System.Data.DataColumn
        
        Private _columndt_Field3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DetailedTriodion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
