Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalculatedTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of CalculatedTableRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CalculatedTableRowDeleted As CalculatedTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddCalculatedTableRow(ByVal row As CalculatedTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddCalculatedTableRow(ByVal CALid As Short, ByVal MenaionQ As Short, ByVal TriodionQ As Short, ByVal AfterCrossQ As Short, ByVal DayQ As Byte, ByVal LiturgyCAL As String, ByVal IsozikonCAL As String, ByVal KondakionCAL As String, ByVal TrisagionQ As String, ByVal HirmosCal As String, ByVal ApolysisCAL As String, ByVal AscetismCAL As Byte) As CalculatedTableRow
            Dim rowCalculatedTableRow As CalculatedTableRow = CType(Me.NewRow,CalculatedTableRow)
            Dim columnValuesArray() As Object = New Object() {CALid, MenaionQ, TriodionQ, AfterCrossQ, DayQ, LiturgyCAL, IsozikonCAL, KondakionCAL, TrisagionQ, HirmosCal, ApolysisCAL, AscetismCAL}
            rowCalculatedTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCalculatedTableRow)
            Return rowCalculatedTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByCALid(ByVal CALid As Short) As CalculatedTableRow
            Return CType(Me.Rows.Find(New Object() {CALid}),CalculatedTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CalculatedTableDataTable = CType(MyBase.Clone,CalculatedTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CalculatedTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCALid = MyBase.Columns("CALid")
            Me.columnMenaionQ = MyBase.Columns("MenaionQ")
            Me.columnTriodionQ = MyBase.Columns("TriodionQ")
            Me.columnAfterCrossQ = MyBase.Columns("AfterCrossQ")
            Me.columnDayQ = MyBase.Columns("DayQ")
            Me.columnLiturgyCAL = MyBase.Columns("LiturgyCAL")
            Me.columnIsozikonCAL = MyBase.Columns("IsozikonCAL")
            Me.columnKondakionCAL = MyBase.Columns("KondakionCAL")
            Me.columnTrisagionQ = MyBase.Columns("TrisagionQ")
            Me.columnHirmosCal = MyBase.Columns("HirmosCal")
            Me.columnApolysisCAL = MyBase.Columns("ApolysisCAL")
            Me.columnAscetismCAL = MyBase.Columns("AscetismCAL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCALid = New Global.System.Data.DataColumn("CALid", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALid)
            Me.columnMenaionQ = New Global.System.Data.DataColumn("MenaionQ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenaionQ)
            Me.columnTriodionQ = New Global.System.Data.DataColumn("TriodionQ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTriodionQ)
            Me.columnAfterCrossQ = New Global.System.Data.DataColumn("AfterCrossQ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfterCrossQ)
            Me.columnDayQ = New Global.System.Data.DataColumn("DayQ", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayQ)
            Me.columnLiturgyCAL = New Global.System.Data.DataColumn("LiturgyCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiturgyCAL)
            Me.columnIsozikonCAL = New Global.System.Data.DataColumn("IsozikonCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsozikonCAL)
            Me.columnKondakionCAL = New Global.System.Data.DataColumn("KondakionCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKondakionCAL)
            Me.columnTrisagionQ = New Global.System.Data.DataColumn("TrisagionQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrisagionQ)
            Me.columnHirmosCal = New Global.System.Data.DataColumn("HirmosCal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHirmosCal)
            Me.columnApolysisCAL = New Global.System.Data.DataColumn("ApolysisCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApolysisCAL)
            Me.columnAscetismCAL = New Global.System.Data.DataColumn("AscetismCAL", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAscetismCAL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCALid}, true))
            Me.columnCALid.AllowDBNull = false
            Me.columnCALid.Unique = true
            Me.columnLiturgyCAL.MaxLength = 100
            Me.columnIsozikonCAL.MaxLength = 500
            Me.columnKondakionCAL.MaxLength = 750
            Me.columnTrisagionQ.MaxLength = 1000
            Me.columnHirmosCal.MaxLength = 750
            Me.columnApolysisCAL.MaxLength = 1000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewCalculatedTableRow() As CalculatedTableRow
            Return CType(Me.NewRow,CalculatedTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CalculatedTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CalculatedTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CalculatedTableRowChanged(Me, New CalculatedTableRowChangeEvent(CType(e.Row,CalculatedTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CalculatedTableRowChanging(Me, New CalculatedTableRowChangeEvent(CType(e.Row,CalculatedTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CalculatedTableRowDeleted(Me, New CalculatedTableRowChangeEvent(CType(e.Row,CalculatedTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CalculatedTableRowDeleting(Me, New CalculatedTableRowChangeEvent(CType(e.Row,CalculatedTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveCalculatedTableRow(ByVal row As CalculatedTableRow)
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
            attribute2.FixedValue = "CalculatedTableDataTable"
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
    Partial Public Class CheckerBoardDataTable
        Inherits Global.System.Data.TypedTableBase(Of CheckerBoardRow)
        
        Private columnCBId As Global.System.Data.DataColumn
        
        Private columnCBMenaionQ As Global.System.Data.DataColumn
        
        Private columnCBTriodionQ As Global.System.Data.DataColumn
        
        Private columnCBAfterCrossQ As Global.System.Data.DataColumn
        
        Private columnCBDayQ As Global.System.Data.DataColumn
        
        Private columnCBTrop1 As Global.System.Data.DataColumn
        
        Private columnCBTrop2 As Global.System.Data.DataColumn
        
        Private columnCBTrop3 As Global.System.Data.DataColumn
        
        Private columnCBTitular As Global.System.Data.DataColumn
        
        Private columnCBKondakion As Global.System.Data.DataColumn
        
        Private columnCBAntiphons As Global.System.Data.DataColumn
        
        Private columnCBIsodhikon As Global.System.Data.DataColumn
        
        Private columnCBTrisagion As Global.System.Data.DataColumn
        
        Private columnCBHirmos As Global.System.Data.DataColumn
        
        Private columnCBKinonikon As Global.System.Data.DataColumn
        
        Private columnCBPostCom As Global.System.Data.DataColumn
        
        Private columnCBApolysis As Global.System.Data.DataColumn
        
        Private columnCBSpecial As Global.System.Data.DataColumn
        
        Private columnCBLiturgy As Global.System.Data.DataColumn
        
        Private columnCBGMA As Global.System.Data.DataColumn
        
        Private columnCBOrthros As Global.System.Data.DataColumn
        
        Private columnCBEpistle As Global.System.Data.DataColumn
        
        Private columnCBGospel As Global.System.Data.DataColumn
        
        Private columnCBEmpty1 As Global.System.Data.DataColumn
        
        Private columnCBEmpty2 As Global.System.Data.DataColumn
        
        Private columnCBEmpty3 As Global.System.Data.DataColumn
        
        Private columnCBEmpty4 As Global.System.Data.DataColumn
        
        Private columnCBEmpty5 As Global.System.Data.DataColumn
        
        Private columnCBEmpty6 As Global.System.Data.DataColumn
        
        Private columnCBEmpty7 As Global.System.Data.DataColumn
        
        Private columnCBEmpty8 As Global.System.Data.DataColumn
        
        Private columnCBEmpty9 As Global.System.Data.DataColumn
        
        Private columnCBEmpty10 As Global.System.Data.DataColumn
        
        Private columnCBEmpty11 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CheckerBoard"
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
        Public ReadOnly Property CBIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBMenaionQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBMenaionQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBTriodionQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBTriodionQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBAfterCrossQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBAfterCrossQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBDayQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBDayQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBTrop1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBTrop1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBTrop2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBTrop2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBTrop3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBTrop3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBTitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBTitular
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBKondakionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBKondakion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBAntiphonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBAntiphons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBIsodhikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBIsodhikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBTrisagionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBTrisagion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBHirmosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBHirmos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBKinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBKinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBPostComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBPostCom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBApolysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBSpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBSpecial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBLiturgyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBLiturgy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBGMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBGMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBOrthrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBOrthros
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEpistleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEpistle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBGospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBGospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEmpty1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEmpty1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEmpty2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEmpty2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEmpty3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEmpty3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEmpty4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEmpty4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEmpty5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEmpty5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEmpty6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEmpty6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEmpty7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEmpty7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEmpty8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEmpty8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEmpty9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEmpty9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEmpty10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEmpty10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CBEmpty11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBEmpty11
            End Get
        End Property
        
    End Class
    
End Class
