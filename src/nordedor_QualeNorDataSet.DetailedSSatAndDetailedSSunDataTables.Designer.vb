Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailedSSatDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailedSSatRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columndSt_Index = New Global.System.Data.DataColumn("dSt-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Index")
            Me._columndSt_Index.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Index")
            MyBase.Columns.Add(Me._columndSt_Index)
            Me._columndSt_Antiphons = New Global.System.Data.DataColumn("dSt-Antiphons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Antiphons.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Antiphons")
            Me._columndSt_Antiphons.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Antiphons")
            MyBase.Columns.Add(Me._columndSt_Antiphons)
            Me._columndSt_Isozikon = New Global.System.Data.DataColumn("dSt-Isozikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Isozikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Isozikon")
            Me._columndSt_Isozikon.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Isozikon")
            MyBase.Columns.Add(Me._columndSt_Isozikon)
            Me._columndSt_Troparion1 = New Global.System.Data.DataColumn("dSt-Troparion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Troparion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Troparion1")
            Me._columndSt_Troparion1.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Troparion1")
            MyBase.Columns.Add(Me._columndSt_Troparion1)
            Me._columndSt_Troparion2 = New Global.System.Data.DataColumn("dSt-Troparion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Troparion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Troparion2")
            Me._columndSt_Troparion2.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Troparion2")
            MyBase.Columns.Add(Me._columndSt_Troparion2)
            Me._columndSt_Troparion3 = New Global.System.Data.DataColumn("dSt-Troparion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Troparion3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Troparion3")
            Me._columndSt_Troparion3.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Troparion3")
            MyBase.Columns.Add(Me._columndSt_Troparion3)
            Me._columndSt_Kondakion1 = New Global.System.Data.DataColumn("dSt-Kondakion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Kondakion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Kondakion1")
            Me._columndSt_Kondakion1.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Kondakion1")
            MyBase.Columns.Add(Me._columndSt_Kondakion1)
            Me._columndSt_Kondakion2 = New Global.System.Data.DataColumn("dSt-Kondakion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Kondakion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Kondakion2")
            Me._columndSt_Kondakion2.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Kondakion2")
            MyBase.Columns.Add(Me._columndSt_Kondakion2)
            Me._columndSt_Trisagion = New Global.System.Data.DataColumn("dSt-Trisagion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Trisagion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Trisagion")
            Me._columndSt_Trisagion.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Trisagion")
            MyBase.Columns.Add(Me._columndSt_Trisagion)
            Me._columndSt_Liturgy_Epistle = New Global.System.Data.DataColumn("dSt-Liturgy Epistle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Liturgy_Epistle.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Liturgy_Epistle")
            Me._columndSt_Liturgy_Epistle.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Liturgy Epistle")
            MyBase.Columns.Add(Me._columndSt_Liturgy_Epistle)
            Me._columndSt_Liturgy_Gospel = New Global.System.Data.DataColumn("dSt-Liturgy Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Liturgy_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Liturgy_Gospel")
            Me._columndSt_Liturgy_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Liturgy Gospel")
            MyBase.Columns.Add(Me._columndSt_Liturgy_Gospel)
            Me._columndSt_Hirmos = New Global.System.Data.DataColumn("dSt-Hirmos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Hirmos.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Hirmos")
            Me._columndSt_Hirmos.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Hirmos")
            MyBase.Columns.Add(Me._columndSt_Hirmos)
            Me._columndSt_Kinonikon = New Global.System.Data.DataColumn("dSt-Kinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Kinonikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Kinonikon")
            Me._columndSt_Kinonikon.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Kinonikon")
            MyBase.Columns.Add(Me._columndSt_Kinonikon)
            Me._columndSt_Apolysis = New Global.System.Data.DataColumn("dSt-Apolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Apolysis.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Apolysis")
            Me._columndSt_Apolysis.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Apolysis")
            MyBase.Columns.Add(Me._columndSt_Apolysis)
            Me._columndSt_Field1 = New Global.System.Data.DataColumn("dSt-Field1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Field1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Field1")
            Me._columndSt_Field1.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Field1")
            MyBase.Columns.Add(Me._columndSt_Field1)
            Me._columndSt_Field2 = New Global.System.Data.DataColumn("dSt-Field2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Field2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Field2")
            Me._columndSt_Field2.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Field2")
            MyBase.Columns.Add(Me._columndSt_Field2)
            Me._columndSt_Field3 = New Global.System.Data.DataColumn("dSt-Field3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndSt_Field3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndSt_Field3")
            Me._columndSt_Field3.ExtendedProperties.Add("Generator_UserColumnName", "dSt-Field3")
            MyBase.Columns.Add(Me._columndSt_Field3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columndSt_Index}, true))
            Me._columndSt_Index.AllowDBNull = false
            Me._columndSt_Index.Unique = true
            Me._columndSt_Antiphons.MaxLength = 2147483647
            Me._columndSt_Isozikon.MaxLength = 2147483647
            Me._columndSt_Troparion1.MaxLength = 2147483647
            Me._columndSt_Troparion2.MaxLength = 2147483647
            Me._columndSt_Troparion3.MaxLength = 2147483647
            Me._columndSt_Kondakion1.MaxLength = 2147483647
            Me._columndSt_Kondakion2.MaxLength = 2147483647
            Me._columndSt_Trisagion.MaxLength = 2147483647
            Me._columndSt_Liturgy_Epistle.MaxLength = 2147483647
            Me._columndSt_Liturgy_Gospel.MaxLength = 2147483647
            Me._columndSt_Hirmos.MaxLength = 2147483647
            Me._columndSt_Kinonikon.MaxLength = 2147483647
            Me._columndSt_Apolysis.MaxLength = 2147483647
            Me._columndSt_Field1.MaxLength = 2147483647
            Me._columndSt_Field2.MaxLength = 2147483647
            Me._columndSt_Field3.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewDetailedSSatRow() As DetailedSSatRow
            Return CType(Me.NewRow,DetailedSSatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetailedSSatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetailedSSatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DetailedSSatRowChanged(Me, New DetailedSSatRowChangeEvent(CType(e.Row,DetailedSSatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DetailedSSatRowChanging(Me, New DetailedSSatRowChangeEvent(CType(e.Row,DetailedSSatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DetailedSSatRowDeleted(Me, New DetailedSSatRowChangeEvent(CType(e.Row,DetailedSSatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DetailedSSatRowDeleting(Me, New DetailedSSatRowChangeEvent(CType(e.Row,DetailedSSatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveDetailedSSatRow(ByVal row As DetailedSSatRow)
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
            attribute2.FixedValue = "DetailedSSatDataTable"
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
    Partial Public Class DetailedSSunDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailedSSunRow)
        
        Private _columndSS_Index As Global.System.Data.DataColumn
        
        Private _columndSS_Antiphons As Global.System.Data.DataColumn
        
        Private _columndSS_Isozikon As Global.System.Data.DataColumn
        
        Private _columndSS_Troparion1 As Global.System.Data.DataColumn
        
        Private _columndSS_Troparion2 As Global.System.Data.DataColumn
        
        Private _columndSS_Troparion3 As Global.System.Data.DataColumn
        
        Private _columndSS_Kondakion1 As Global.System.Data.DataColumn
        
        Private _columndSS_Kondakion2 As Global.System.Data.DataColumn
        
        Private _columndSS_Trisagion As Global.System.Data.DataColumn
        
        Private _columndSS_Liturgy_Epistle As Global.System.Data.DataColumn
        
        Private _columndSS_Liturgy_Gospel As Global.System.Data.DataColumn
        
        Private _columndSS_Hirmos As Global.System.Data.DataColumn
        
        Private _columndSS_Kinonikon As Global.System.Data.DataColumn
        
        Private _columndSS_Apolysis As Global.System.Data.DataColumn
        
        Private _columndSS_Field1 As Global.System.Data.DataColumn
        
        Private _columndSS_Field2 As Global.System.Data.DataColumn
        
        Private _columndSS_Field3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DetailedSSun"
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
        Public ReadOnly Property _dSS_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_AntiphonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Antiphons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_IsozikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Isozikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_Troparion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Troparion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_Troparion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Troparion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_Troparion3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Troparion3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_Kondakion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Kondakion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_Kondakion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Kondakion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_TrisagionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Trisagion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_Liturgy_EpistleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Liturgy_Epistle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_Liturgy_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Liturgy_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_HirmosColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Hirmos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_KinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Kinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_ApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Apolysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_Field1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Field1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_Field2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Field2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSS_Field3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSS_Field3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetailedSSunRow
            Get
                Return CType(Me.Rows(index),DetailedSSunRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedSSunRowChanging As DetailedSSunRowChangeEventHandler
        
    End Class
    
End Class
