Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailedDailyDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailedDailyRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedDailyRowChanged As DetailedDailyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedDailyRowDeleting As DetailedDailyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedDailyRowDeleted As DetailedDailyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddDetailedDailyRow(ByVal row As DetailedDailyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddDetailedDailyRow(ByVal _dD_Index As Integer, ByVal _dD_Antiphons_Prayer As String, ByVal _dD_Antiphons As String, ByVal _dD_Isozikon As String, ByVal _dD_Troparion1 As String, ByVal _dD_Troparion2 As String, ByVal _dD_Theotokion As String, ByVal _dD_Kondakion1 As String, ByVal _dD_Kondakion2 As String, ByVal _dD_Trisagion As String, ByVal _dD_Prokimenon As String, ByVal _dD_Liturgy_Epistle As String, ByVal _dD_Alleluia As String, ByVal _dD_Liturgy_Gospel As String, ByVal _dD_Hirmos As String, ByVal _dD_Kinonikon As String, ByVal _dD_Post_Communion As String, ByVal _dD_Apolysis As String) As DetailedDailyRow
            Dim rowDetailedDailyRow As DetailedDailyRow = CType(Me.NewRow,DetailedDailyRow)
            Dim columnValuesArray() As Object = New Object() {_dD_Index, _dD_Antiphons_Prayer, _dD_Antiphons, _dD_Isozikon, _dD_Troparion1, _dD_Troparion2, _dD_Theotokion, _dD_Kondakion1, _dD_Kondakion2, _dD_Trisagion, _dD_Prokimenon, _dD_Liturgy_Epistle, _dD_Alleluia, _dD_Liturgy_Gospel, _dD_Hirmos, _dD_Kinonikon, _dD_Post_Communion, _dD_Apolysis}
            rowDetailedDailyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetailedDailyRow)
            Return rowDetailedDailyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_dD_Index(ByVal _dD_Index As Integer) As DetailedDailyRow
            Return CType(Me.Rows.Find(New Object() {_dD_Index}),DetailedDailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetailedDailyDataTable = CType(MyBase.Clone,DetailedDailyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetailedDailyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columndD_Index = MyBase.Columns("dD-Index")
            Me._columndD_Antiphons_Prayer = MyBase.Columns("dD-Antiphons Prayer")
            Me._columndD_Antiphons = MyBase.Columns("dD-Antiphons")
            Me._columndD_Isozikon = MyBase.Columns("dD-Isozikon")
            Me._columndD_Troparion1 = MyBase.Columns("dD-Troparion1")
            Me._columndD_Troparion2 = MyBase.Columns("dD-Troparion2")
            Me._columndD_Theotokion = MyBase.Columns("dD-Theotokion")
            Me._columndD_Kondakion1 = MyBase.Columns("dD-Kondakion1")
            Me._columndD_Kondakion2 = MyBase.Columns("dD-Kondakion2")
            Me._columndD_Trisagion = MyBase.Columns("dD-Trisagion")
            Me._columndD_Prokimenon = MyBase.Columns("dD-Prokimenon")
            Me._columndD_Liturgy_Epistle = MyBase.Columns("dD-Liturgy Epistle")
            Me._columndD_Alleluia = MyBase.Columns("dD-Alleluia")
            Me._columndD_Liturgy_Gospel = MyBase.Columns("dD-Liturgy Gospel")
            Me._columndD_Hirmos = MyBase.Columns("dD-Hirmos")
            Me._columndD_Kinonikon = MyBase.Columns("dD-Kinonikon")
            Me._columndD_Post_Communion = MyBase.Columns("dD-Post Communion")
            Me._columndD_Apolysis = MyBase.Columns("dD-Apolysis")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columndD_Index = New Global.System.Data.DataColumn("dD-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Index")
            Me._columndD_Index.ExtendedProperties.Add("Generator_UserColumnName", "dD-Index")
            MyBase.Columns.Add(Me._columndD_Index)
            Me._columndD_Antiphons_Prayer = New Global.System.Data.DataColumn("dD-Antiphons Prayer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Antiphons_Prayer.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Antiphons_Prayer")
            Me._columndD_Antiphons_Prayer.ExtendedProperties.Add("Generator_UserColumnName", "dD-Antiphons Prayer")
            MyBase.Columns.Add(Me._columndD_Antiphons_Prayer)
            Me._columndD_Antiphons = New Global.System.Data.DataColumn("dD-Antiphons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Antiphons.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Antiphons")
            Me._columndD_Antiphons.ExtendedProperties.Add("Generator_UserColumnName", "dD-Antiphons")
            MyBase.Columns.Add(Me._columndD_Antiphons)
            Me._columndD_Isozikon = New Global.System.Data.DataColumn("dD-Isozikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Isozikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Isozikon")
            Me._columndD_Isozikon.ExtendedProperties.Add("Generator_UserColumnName", "dD-Isozikon")
            MyBase.Columns.Add(Me._columndD_Isozikon)
            Me._columndD_Troparion1 = New Global.System.Data.DataColumn("dD-Troparion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Troparion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Troparion1")
            Me._columndD_Troparion1.ExtendedProperties.Add("Generator_UserColumnName", "dD-Troparion1")
            MyBase.Columns.Add(Me._columndD_Troparion1)
            Me._columndD_Troparion2 = New Global.System.Data.DataColumn("dD-Troparion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Troparion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Troparion2")
            Me._columndD_Troparion2.ExtendedProperties.Add("Generator_UserColumnName", "dD-Troparion2")
            MyBase.Columns.Add(Me._columndD_Troparion2)
            Me._columndD_Theotokion = New Global.System.Data.DataColumn("dD-Theotokion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Theotokion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Theotokion")
            Me._columndD_Theotokion.ExtendedProperties.Add("Generator_UserColumnName", "dD-Theotokion")
            MyBase.Columns.Add(Me._columndD_Theotokion)
            Me._columndD_Kondakion1 = New Global.System.Data.DataColumn("dD-Kondakion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Kondakion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Kondakion1")
            Me._columndD_Kondakion1.ExtendedProperties.Add("Generator_UserColumnName", "dD-Kondakion1")
            MyBase.Columns.Add(Me._columndD_Kondakion1)
            Me._columndD_Kondakion2 = New Global.System.Data.DataColumn("dD-Kondakion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Kondakion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Kondakion2")
            Me._columndD_Kondakion2.ExtendedProperties.Add("Generator_UserColumnName", "dD-Kondakion2")
            MyBase.Columns.Add(Me._columndD_Kondakion2)
            Me._columndD_Trisagion = New Global.System.Data.DataColumn("dD-Trisagion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Trisagion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Trisagion")
            Me._columndD_Trisagion.ExtendedProperties.Add("Generator_UserColumnName", "dD-Trisagion")
            MyBase.Columns.Add(Me._columndD_Trisagion)
            Me._columndD_Prokimenon = New Global.System.Data.DataColumn("dD-Prokimenon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Prokimenon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Prokimenon")
            Me._columndD_Prokimenon.ExtendedProperties.Add("Generator_UserColumnName", "dD-Prokimenon")
            MyBase.Columns.Add(Me._columndD_Prokimenon)
            Me._columndD_Liturgy_Epistle = New Global.System.Data.DataColumn("dD-Liturgy Epistle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Liturgy_Epistle.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Liturgy_Epistle")
            Me._columndD_Liturgy_Epistle.ExtendedProperties.Add("Generator_UserColumnName", "dD-Liturgy Epistle")
            MyBase.Columns.Add(Me._columndD_Liturgy_Epistle)
            Me._columndD_Alleluia = New Global.System.Data.DataColumn("dD-Alleluia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Alleluia.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Alleluia")
            Me._columndD_Alleluia.ExtendedProperties.Add("Generator_UserColumnName", "dD-Alleluia")
            MyBase.Columns.Add(Me._columndD_Alleluia)
            Me._columndD_Liturgy_Gospel = New Global.System.Data.DataColumn("dD-Liturgy Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Liturgy_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Liturgy_Gospel")
            Me._columndD_Liturgy_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "dD-Liturgy Gospel")
            MyBase.Columns.Add(Me._columndD_Liturgy_Gospel)
            Me._columndD_Hirmos = New Global.System.Data.DataColumn("dD-Hirmos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Hirmos.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Hirmos")
            Me._columndD_Hirmos.ExtendedProperties.Add("Generator_UserColumnName", "dD-Hirmos")
            MyBase.Columns.Add(Me._columndD_Hirmos)
            Me._columndD_Kinonikon = New Global.System.Data.DataColumn("dD-Kinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Kinonikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Kinonikon")
            Me._columndD_Kinonikon.ExtendedProperties.Add("Generator_UserColumnName", "dD-Kinonikon")
            MyBase.Columns.Add(Me._columndD_Kinonikon)
            Me._columndD_Post_Communion = New Global.System.Data.DataColumn("dD-Post Communion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Post_Communion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Post_Communion")
            Me._columndD_Post_Communion.ExtendedProperties.Add("Generator_UserColumnName", "dD-Post Communion")
            MyBase.Columns.Add(Me._columndD_Post_Communion)
            Me._columndD_Apolysis = New Global.System.Data.DataColumn("dD-Apolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndD_Apolysis.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndD_Apolysis")
            Me._columndD_Apolysis.ExtendedProperties.Add("Generator_UserColumnName", "dD-Apolysis")
            MyBase.Columns.Add(Me._columndD_Apolysis)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columndD_Index}, true))
            Me._columndD_Index.AllowDBNull = false
            Me._columndD_Index.Unique = true
            Me._columndD_Antiphons_Prayer.MaxLength = 2147483647
            Me._columndD_Antiphons.MaxLength = 2147483647
            Me._columndD_Isozikon.MaxLength = 2147483647
            Me._columndD_Troparion1.MaxLength = 2147483647
            Me._columndD_Troparion2.MaxLength = 2147483647
            Me._columndD_Theotokion.MaxLength = 2147483647
            Me._columndD_Kondakion1.MaxLength = 2147483647
            Me._columndD_Kondakion2.MaxLength = 2147483647
            Me._columndD_Trisagion.MaxLength = 2147483647
            Me._columndD_Prokimenon.MaxLength = 2147483647
            Me._columndD_Liturgy_Epistle.MaxLength = 2147483647
            Me._columndD_Alleluia.MaxLength = 2147483647
            Me._columndD_Liturgy_Gospel.MaxLength = 2147483647
            Me._columndD_Hirmos.MaxLength = 2147483647
            Me._columndD_Kinonikon.MaxLength = 2147483647
            Me._columndD_Post_Communion.MaxLength = 2147483647
            Me._columndD_Apolysis.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewDetailedDailyRow() As DetailedDailyRow
            Return CType(Me.NewRow,DetailedDailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetailedDailyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetailedDailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DetailedDailyRowChangedEvent) Is Nothing) Then
                RaiseEvent DetailedDailyRowChanged(Me, New DetailedDailyRowChangeEvent(CType(e.Row,DetailedDailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DetailedDailyRowChangingEvent) Is Nothing) Then
                RaiseEvent DetailedDailyRowChanging(Me, New DetailedDailyRowChangeEvent(CType(e.Row,DetailedDailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DetailedDailyRowDeletedEvent) Is Nothing) Then
                RaiseEvent DetailedDailyRowDeleted(Me, New DetailedDailyRowChangeEvent(CType(e.Row,DetailedDailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DetailedDailyRowDeletingEvent) Is Nothing) Then
                RaiseEvent DetailedDailyRowDeleting(Me, New DetailedDailyRowChangeEvent(CType(e.Row,DetailedDailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveDetailedDailyRow(ByVal row As DetailedDailyRow)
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
            attribute2.FixedValue = "DetailedDailyDataTable"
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
    Partial Public Class DetailedMenaionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailedMenaionRow)
        
        Private _columndM_Index As Global.System.Data.DataColumn
        
        Private _columndM_Antiphons As Global.System.Data.DataColumn
        
        Private _columndM_Isozikon As Global.System.Data.DataColumn
        
        Private _columndM_Troparion1 As Global.System.Data.DataColumn
        
        Private _columndM_Troparion2 As Global.System.Data.DataColumn
        
        Private _columndM_Troparion3 As Global.System.Data.DataColumn
        
        Private _columndM_Kondakion1 As Global.System.Data.DataColumn
        
        Private _columndM_Kondakion2 As Global.System.Data.DataColumn
        
        Private _columndM_Trisagion As Global.System.Data.DataColumn
        
        Private _columndM_Liturgy_Epistle As Global.System.Data.DataColumn
        
        Private _columndM_Liturgy_Gospel As Global.System.Data.DataColumn
        
        Private _columndM_Hirmos As Global.System.Data.DataColumn
        
        Private _columndM_Kinonikon As Global.System.Data.DataColumn
        
        Private _columndM_Apolysis As Global.System.Data.DataColumn
        
        Private _columndM_Field1 As Global.System.Data.DataColumn
        
        Private _columndM_Field2 As Global.System.Data.DataColumn
        
        Private _columndM_Field3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DetailedMenaion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
