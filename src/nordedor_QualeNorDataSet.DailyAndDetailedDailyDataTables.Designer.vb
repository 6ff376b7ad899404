Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DailyDataTable
        Inherits Global.System.Data.TypedTableBase(Of DailyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columnD_Index = New Global.System.Data.DataColumn("D-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Index")
            Me._columnD_Index.ExtendedProperties.Add("Generator_UserColumnName", "D-Index")
            Me.Columns.Add(Me._columnD_Index)
            Me._columnD_Reference = New Global.System.Data.DataColumn("D-Reference", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Reference.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Reference")
            Me._columnD_Reference.ExtendedProperties.Add("Generator_UserColumnName", "D-Reference")
            Me.Columns.Add(Me._columnD_Reference)
            Me._columnD_Antiphons_Prayer = New Global.System.Data.DataColumn("D-Antiphons Prayer", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Antiphons_Prayer.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Antiphons_Prayer")
            Me._columnD_Antiphons_Prayer.ExtendedProperties.Add("Generator_UserColumnName", "D-Antiphons Prayer")
            Me.Columns.Add(Me._columnD_Antiphons_Prayer)
            Me._columnD_Antiphons = New Global.System.Data.DataColumn("D-Antiphons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Antiphons.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Antiphons")
            Me._columnD_Antiphons.ExtendedProperties.Add("Generator_UserColumnName", "D-Antiphons")
            Me.Columns.Add(Me._columnD_Antiphons)
            Me._columnD_Isozikon = New Global.System.Data.DataColumn("D-Isozikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Isozikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Isozikon")
            Me._columnD_Isozikon.ExtendedProperties.Add("Generator_UserColumnName", "D-Isozikon")
            Me.Columns.Add(Me._columnD_Isozikon)
            Me._columnD_Troparion1 = New Global.System.Data.DataColumn("D-Troparion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Troparion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Troparion1")
            Me._columnD_Troparion1.ExtendedProperties.Add("Generator_UserColumnName", "D-Troparion1")
            Me.Columns.Add(Me._columnD_Troparion1)
            Me._columnD_Troparion2 = New Global.System.Data.DataColumn("D-Troparion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Troparion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Troparion2")
            Me._columnD_Troparion2.ExtendedProperties.Add("Generator_UserColumnName", "D-Troparion2")
            Me.Columns.Add(Me._columnD_Troparion2)
            Me._columnD_Theotokion = New Global.System.Data.DataColumn("D-Theotokion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Theotokion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Theotokion")
            Me._columnD_Theotokion.ExtendedProperties.Add("Generator_UserColumnName", "D-Theotokion")
            Me.Columns.Add(Me._columnD_Theotokion)
            Me._columnD_Kondakion1 = New Global.System.Data.DataColumn("D-Kondakion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Kondakion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Kondakion1")
            Me._columnD_Kondakion1.ExtendedProperties.Add("Generator_UserColumnName", "D-Kondakion1")
            Me.Columns.Add(Me._columnD_Kondakion1)
            Me._columnD_Kondakion2 = New Global.System.Data.DataColumn("D-Kondakion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Kondakion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Kondakion2")
            Me._columnD_Kondakion2.ExtendedProperties.Add("Generator_UserColumnName", "D-Kondakion2")
            Me.Columns.Add(Me._columnD_Kondakion2)
            Me._columnD_Trisagion = New Global.System.Data.DataColumn("D-Trisagion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Trisagion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Trisagion")
            Me._columnD_Trisagion.ExtendedProperties.Add("Generator_UserColumnName", "D-Trisagion")
            Me.Columns.Add(Me._columnD_Trisagion)
            Me._columnD_Prokimenon = New Global.System.Data.DataColumn("D-Prokimenon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Prokimenon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Prokimenon")
            Me._columnD_Prokimenon.ExtendedProperties.Add("Generator_UserColumnName", "D-Prokimenon")
            Me.Columns.Add(Me._columnD_Prokimenon)
            Me._columnD_Liturgy_Epistle = New Global.System.Data.DataColumn("D-Liturgy Epistle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Liturgy_Epistle.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Liturgy_Epistle")
            Me._columnD_Liturgy_Epistle.ExtendedProperties.Add("Generator_UserColumnName", "D-Liturgy Epistle")
            Me.Columns.Add(Me._columnD_Liturgy_Epistle)
            Me._columnD_Alleluia = New Global.System.Data.DataColumn("D-Alleluia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Alleluia.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Alleluia")
            Me._columnD_Alleluia.ExtendedProperties.Add("Generator_UserColumnName", "D-Alleluia")
            Me.Columns.Add(Me._columnD_Alleluia)
            Me._columnD_Liturgy_Gospel = New Global.System.Data.DataColumn("D-Liturgy Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Liturgy_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Liturgy_Gospel")
            Me._columnD_Liturgy_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "D-Liturgy Gospel")
            Me.Columns.Add(Me._columnD_Liturgy_Gospel)
            Me._columnD_Hirmos = New Global.System.Data.DataColumn("D-Hirmos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Hirmos.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Hirmos")
            Me._columnD_Hirmos.ExtendedProperties.Add("Generator_UserColumnName", "D-Hirmos")
            Me.Columns.Add(Me._columnD_Hirmos)
            Me._columnD_Kinonikon = New Global.System.Data.DataColumn("D-Kinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Kinonikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Kinonikon")
            Me._columnD_Kinonikon.ExtendedProperties.Add("Generator_UserColumnName", "D-Kinonikon")
            Me.Columns.Add(Me._columnD_Kinonikon)
            Me._columnD_Post_Communion = New Global.System.Data.DataColumn("D-Post Communion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Post_Communion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Post_Communion")
            Me._columnD_Post_Communion.ExtendedProperties.Add("Generator_UserColumnName", "D-Post Communion")
            Me.Columns.Add(Me._columnD_Post_Communion)
            Me._columnD_Apolysis = New Global.System.Data.DataColumn("D-Apolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_Apolysis.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_Apolysis")
            Me._columnD_Apolysis.ExtendedProperties.Add("Generator_UserColumnName", "D-Apolysis")
            Me.Columns.Add(Me._columnD_Apolysis)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnD_Index}, true))
            Me._columnD_Index.AllowDBNull = false
            Me._columnD_Index.Unique = true
            Me._columnD_Antiphons.MaxLength = 150
            Me._columnD_Isozikon.MaxLength = 150
            Me._columnD_Troparion1.MaxLength = 150
            Me._columnD_Troparion2.MaxLength = 150
            Me._columnD_Theotokion.MaxLength = 150
            Me._columnD_Kondakion1.MaxLength = 150
            Me._columnD_Kondakion2.MaxLength = 150
            Me._columnD_Trisagion.MaxLength = 150
            Me._columnD_Prokimenon.MaxLength = 150
            Me._columnD_Liturgy_Epistle.MaxLength = 150
            Me._columnD_Alleluia.MaxLength = 150
            Me._columnD_Liturgy_Gospel.MaxLength = 150
            Me._columnD_Hirmos.MaxLength = 150
            Me._columnD_Kinonikon.MaxLength = 150
            Me._columnD_Post_Communion.MaxLength = 150
            Me._columnD_Apolysis.MaxLength = 700
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewDailyRow() As DailyRow
            Return CType(Me.NewRow,DailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DailyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DailyRowChangedEvent) Is Nothing) Then
                RaiseEvent DailyRowChanged(Me, New DailyRowChangeEvent(CType(e.Row,DailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DailyRowChangingEvent) Is Nothing) Then
                RaiseEvent DailyRowChanging(Me, New DailyRowChangeEvent(CType(e.Row,DailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DailyRowDeletedEvent) Is Nothing) Then
                RaiseEvent DailyRowDeleted(Me, New DailyRowChangeEvent(CType(e.Row,DailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DailyRowDeletingEvent) Is Nothing) Then
                RaiseEvent DailyRowDeleting(Me, New DailyRowChangeEvent(CType(e.Row,DailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveDailyRow(ByVal row As DailyRow)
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
            attribute2.FixedValue = "DailyDataTable"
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
    Partial Public Class DetailedDailyDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailedDailyRow)
        
        Private _columndD_Index As Global.System.Data.DataColumn
        
        Private _columndD_Antiphons_Prayer As Global.System.Data.DataColumn
        
        Private _columndD_Antiphons As Global.System.Data.DataColumn
        
        Private _columndD_Isozikon As Global.System.Data.DataColumn
        
        Private _columndD_Troparion1 As Global.System.Data.DataColumn
        
        Private _columndD_Troparion2 As Global.System.Data.DataColumn
        
        Private _columndD_Theotokion As Global.System.Data.DataColumn
        
        Private _columndD_Kondakion1 As Global.System.Data.DataColumn
        
        Private _columndD_Kondakion2 As Global.System.Data.DataColumn
        
        Private _columndD_Trisagion As Global.System.Data.DataColumn
        
        Private _columndD_Prokimenon As Global.System.Data.DataColumn
        
        Private _columndD_Liturgy_Epistle As Global.System.Data.DataColumn
        
        Private _columndD_Alleluia As Global.System.Data.DataColumn
        
        Private _columndD_Liturgy_Gospel As Global.System.Data.DataColumn
        
        Private _columndD_Hirmos As Global.System.Data.DataColumn
        
        Private _columndD_Kinonikon As Global.System.Data.DataColumn
        
        Private _columndD_Post_Communion As Global.System.Data.DataColumn
        
        Private _columndD_Apolysis As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DetailedDaily"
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
        Public ReadOnly Property _dD_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_Antiphons_PrayerColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Antiphons_Prayer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_AntiphonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Antiphons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_IsozikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Isozikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_Troparion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Troparion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_Troparion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Troparion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_TheotokionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Theotokion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_Kondakion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Kondakion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_Kondakion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Kondakion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_TrisagionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Trisagion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_ProkimenonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Prokimenon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_Liturgy_EpistleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Liturgy_Epistle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_AlleluiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Alleluia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_Liturgy_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Liturgy_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_HirmosColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Hirmos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_KinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Kinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_Post_CommunionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Post_Communion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dD_ApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndD_Apolysis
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetailedDailyRow
            Get
                Return CType(Me.Rows(index),DetailedDailyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedDailyRowChanging As DetailedDailyRowChangeEventHandler
        
    End Class
    
End Class
