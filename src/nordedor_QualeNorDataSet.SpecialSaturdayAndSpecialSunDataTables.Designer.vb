Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SpecialSaturdayDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecialSaturdayRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columnSSAT_Index = New Global.System.Data.DataColumn("SSAT-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Index")
            Me._columnSSAT_Index.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Index")
            Me.Columns.Add(Me._columnSSAT_Index)
            Me._columnSSAT_Reference = New Global.System.Data.DataColumn("SSAT-Reference", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Reference.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Reference")
            Me._columnSSAT_Reference.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Reference")
            Me.Columns.Add(Me._columnSSAT_Reference)
            Me._columnSSAT_Feast = New Global.System.Data.DataColumn("SSAT-Feast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Feast.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Feast")
            Me._columnSSAT_Feast.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Feast")
            Me.Columns.Add(Me._columnSSAT_Feast)
            Me._columnSSAT_Class = New Global.System.Data.DataColumn("SSAT-Class", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Class.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Class")
            Me._columnSSAT_Class.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Class")
            Me.Columns.Add(Me._columnSSAT_Class)
            Me._columnSSAT_Orthros_Gospel = New Global.System.Data.DataColumn("SSAT-Orthros Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Orthros_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Orthros_Gospel")
            Me._columnSSAT_Orthros_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Orthros Gospel")
            Me.Columns.Add(Me._columnSSAT_Orthros_Gospel)
            Me._columnSSAT_Liturgy_Type = New Global.System.Data.DataColumn("SSAT-Liturgy Type", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Liturgy_Type.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Liturgy_Type")
            Me._columnSSAT_Liturgy_Type.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Liturgy Type")
            Me.Columns.Add(Me._columnSSAT_Liturgy_Type)
            Me._columnSSAT_Antiphons = New Global.System.Data.DataColumn("SSAT-Antiphons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Antiphons.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Antiphons")
            Me._columnSSAT_Antiphons.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Antiphons")
            Me.Columns.Add(Me._columnSSAT_Antiphons)
            Me._columnSSAT_Isozikon = New Global.System.Data.DataColumn("SSAT-Isozikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Isozikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Isozikon")
            Me._columnSSAT_Isozikon.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Isozikon")
            Me.Columns.Add(Me._columnSSAT_Isozikon)
            Me._columnSSAT_Troparion1 = New Global.System.Data.DataColumn("SSAT-Troparion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Troparion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Troparion1")
            Me._columnSSAT_Troparion1.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Troparion1")
            Me.Columns.Add(Me._columnSSAT_Troparion1)
            Me._columnSSAT_Troparion2 = New Global.System.Data.DataColumn("SSAT-Troparion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Troparion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Troparion2")
            Me._columnSSAT_Troparion2.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Troparion2")
            Me.Columns.Add(Me._columnSSAT_Troparion2)
            Me._columnSSAT_Troparion3 = New Global.System.Data.DataColumn("SSAT-Troparion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Troparion3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Troparion3")
            Me._columnSSAT_Troparion3.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Troparion3")
            Me.Columns.Add(Me._columnSSAT_Troparion3)
            Me._columnSSAT_Kondakion1 = New Global.System.Data.DataColumn("SSAT-Kondakion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Kondakion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Kondakion1")
            Me._columnSSAT_Kondakion1.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Kondakion1")
            Me.Columns.Add(Me._columnSSAT_Kondakion1)
            Me._columnSSAT_Kondakion2 = New Global.System.Data.DataColumn("SSAT-Kondakion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Kondakion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Kondakion2")
            Me._columnSSAT_Kondakion2.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Kondakion2")
            Me.Columns.Add(Me._columnSSAT_Kondakion2)
            Me._columnSSAT_Trisagion = New Global.System.Data.DataColumn("SSAT-Trisagion", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Trisagion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Trisagion")
            Me._columnSSAT_Trisagion.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Trisagion")
            Me.Columns.Add(Me._columnSSAT_Trisagion)
            Me._columnSSAT_Liturgy_Epistle = New Global.System.Data.DataColumn("SSAT-Liturgy Epistle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Liturgy_Epistle.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Liturgy_Epistle")
            Me._columnSSAT_Liturgy_Epistle.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Liturgy Epistle")
            Me.Columns.Add(Me._columnSSAT_Liturgy_Epistle)
            Me._columnSSAT_Liturgy_Gospel = New Global.System.Data.DataColumn("SSAT-Liturgy Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Liturgy_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Liturgy_Gospel")
            Me._columnSSAT_Liturgy_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Liturgy Gospel")
            Me.Columns.Add(Me._columnSSAT_Liturgy_Gospel)
            Me._columnSSAT_Hirmos = New Global.System.Data.DataColumn("SSAT-Hirmos", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Hirmos.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Hirmos")
            Me._columnSSAT_Hirmos.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Hirmos")
            Me.Columns.Add(Me._columnSSAT_Hirmos)
            Me._columnSSAT_Kinonikon = New Global.System.Data.DataColumn("SSAT-Kinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Kinonikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Kinonikon")
            Me._columnSSAT_Kinonikon.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Kinonikon")
            Me.Columns.Add(Me._columnSSAT_Kinonikon)
            Me._columnSSAT_Post_Communion = New Global.System.Data.DataColumn("SSAT-Post Communion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Post_Communion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Post_Communion")
            Me._columnSSAT_Post_Communion.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Post Communion")
            Me.Columns.Add(Me._columnSSAT_Post_Communion)
            Me._columnSSAT_Apolysis = New Global.System.Data.DataColumn("SSAT-Apolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Apolysis.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Apolysis")
            Me._columnSSAT_Apolysis.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Apolysis")
            Me.Columns.Add(Me._columnSSAT_Apolysis)
            Me._columnSSAT_Special_Blessings = New Global.System.Data.DataColumn("SSAT-Special Blessings", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSAT_Special_Blessings.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSAT_Special_Blessings")
            Me._columnSSAT_Special_Blessings.ExtendedProperties.Add("Generator_UserColumnName", "SSAT-Special Blessings")
            Me.Columns.Add(Me._columnSSAT_Special_Blessings)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnSSAT_Index}, true))
            Me._columnSSAT_Index.AllowDBNull = false
            Me._columnSSAT_Index.Unique = true
            Me._columnSSAT_Feast.MaxLength = 400
            Me._columnSSAT_Orthros_Gospel.MaxLength = 150
            Me._columnSSAT_Antiphons.MaxLength = 150
            Me._columnSSAT_Isozikon.MaxLength = 150
            Me._columnSSAT_Troparion1.MaxLength = 150
            Me._columnSSAT_Troparion2.MaxLength = 150
            Me._columnSSAT_Troparion3.MaxLength = 150
            Me._columnSSAT_Kondakion1.MaxLength = 150
            Me._columnSSAT_Kondakion2.MaxLength = 150
            Me._columnSSAT_Liturgy_Epistle.MaxLength = 150
            Me._columnSSAT_Liturgy_Gospel.MaxLength = 150
            Me._columnSSAT_Kinonikon.MaxLength = 150
            Me._columnSSAT_Post_Communion.MaxLength = 150
            Me._columnSSAT_Apolysis.MaxLength = 700
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function [NewSpecialSaturdayRow]() As SpecialSaturdayRow
            Return CType(Me.NewRow,SpecialSaturdayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecialSaturdayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SpecialSaturdayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SpecialSaturdayRowChanged(Me, New SpecialSaturdayRowChangeEvent(CType(e.Row,SpecialSaturdayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SpecialSaturdayRowChanging(Me, New SpecialSaturdayRowChangeEvent(CType(e.Row,SpecialSaturdayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SpecialSaturdayRowDeleted(Me, New SpecialSaturdayRowChangeEvent(CType(e.Row,SpecialSaturdayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SpecialSaturdayRowDeleting(Me, New SpecialSaturdayRowChangeEvent(CType(e.Row,SpecialSaturdayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub [RemoveSpecialSaturdayRow](ByVal row As SpecialSaturdayRow)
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
            attribute2.FixedValue = "SpecialSaturdayDataTable"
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
    Partial Public Class SpecialSunDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecialSunRow)
        
        Private _columnSSUN_Index As Global.System.Data.DataColumn
        
        Private _columnSSUN_Reference As Global.System.Data.DataColumn
        
        Private _columnSSUN_Feast As Global.System.Data.DataColumn
        
        Private _columnSSUN_Class As Global.System.Data.DataColumn
        
        Private _columnSSUN_Orthros_Gospel As Global.System.Data.DataColumn
        
        Private _columnSSUN_Liturgy_Type As Global.System.Data.DataColumn
        
        Private _columnSSUN_Antiphons As Global.System.Data.DataColumn
        
        Private _columnSSUN_Isozikon As Global.System.Data.DataColumn
        
        Private _columnSSUN_Troparion1 As Global.System.Data.DataColumn
        
        Private _columnSSUN_Troparion2 As Global.System.Data.DataColumn
        
        Private _columnSSUN_Troparion3 As Global.System.Data.DataColumn
        
        Private _columnSSUN_Kondakion1 As Global.System.Data.DataColumn
        
        Private _columnSSUN_Kondakion2 As Global.System.Data.DataColumn
        
        Private _columnSSUN_Trisagion As Global.System.Data.DataColumn
        
        Private _columnSSUN_Liturgy_Epistle As Global.System.Data.DataColumn
        
        Private _columnSSUN_Liturgy_Gospel As Global.System.Data.DataColumn
        
        Private _columnSSUN_Hirmos As Global.System.Data.DataColumn
        
        Private _columnSSUN_Kinonikon As Global.System.Data.DataColumn
        
        Private _columnSSUN_Post_Communion As Global.System.Data.DataColumn
        
        Private _columnSSUN_Apolysis As Global.System.Data.DataColumn
        
        Private _columnSSUN_Special_Blessings As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SpecialSun"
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
        Public ReadOnly Property _SSUN_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Reference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_FeastColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Feast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_ClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_Orthros_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Orthros_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_Liturgy_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Liturgy_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_AntiphonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Antiphons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_IsozikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Isozikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_Troparion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Troparion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_Troparion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Troparion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_Troparion3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Troparion3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_Kondakion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Kondakion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_Kondakion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Kondakion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_TrisagionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Trisagion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_Liturgy_EpistleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Liturgy_Epistle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_Liturgy_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Liturgy_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_HirmosColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Hirmos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_KinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Kinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_Post_CommunionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Post_Communion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_ApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Apolysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSUN_Special_BlessingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSUN_Special_Blessings
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SpecialSunRowChanging As SpecialSunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SpecialSunRowChanged As SpecialSunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SpecialSunRowDeleting As SpecialSunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SpecialSunRowDeleted As SpecialSunRowChangeEventHandler
        
    End Class
    
End Class
