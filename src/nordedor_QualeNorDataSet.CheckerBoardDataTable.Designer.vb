Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CheckerBoardDataTable
        Inherits Global.System.Data.TypedTableBase(Of CheckerBoardRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CheckerBoardRow
            Get
                Return CType(Me.Rows(index),CheckerBoardRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CheckerBoardRowChanging As CheckerBoardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CheckerBoardRowChanged As CheckerBoardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CheckerBoardRowDeleting As CheckerBoardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CheckerBoardRowDeleted As CheckerBoardRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddCheckerBoardRow(ByVal row As CheckerBoardRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddCheckerBoardRow( _
                    ByVal CBId As Integer,  _
                    ByVal CBMenaionQ As Short,  _
                    ByVal CBTriodionQ As Short,  _
                    ByVal CBAfterCrossQ As Short,  _
                    ByVal CBDayQ As Byte,  _
                    ByVal CBTrop1 As String,  _
                    ByVal CBTrop2 As String,  _
                    ByVal CBTrop3 As String,  _
                    ByVal CBTitular As String,  _
                    ByVal CBKondakion As String,  _
                    ByVal CBAntiphons As String,  _
                    ByVal CBIsodhikon As String,  _
                    ByVal CBTrisagion As String,  _
                    ByVal CBHirmos As String,  _
                    ByVal CBKinonikon As String,  _
                    ByVal CBPostCom As String,  _
                    ByVal CBApolysis As String,  _
                    ByVal CBSpecial As String,  _
                    ByVal CBLiturgy As String,  _
                    ByVal CBGMA As String,  _
                    ByVal CBOrthros As String,  _
                    ByVal CBEpistle As String,  _
                    ByVal CBGospel As String,  _
                    ByVal CBEmpty1 As String,  _
                    ByVal CBEmpty2 As String,  _
                    ByVal CBEmpty3 As String,  _
                    ByVal CBEmpty4 As String,  _
                    ByVal CBEmpty5 As String,  _
                    ByVal CBEmpty6 As String,  _
                    ByVal CBEmpty7 As String,  _
                    ByVal CBEmpty8 As String,  _
                    ByVal CBEmpty9 As String,  _
                    ByVal CBEmpty10 As String,  _
                    ByVal CBEmpty11 As String) As CheckerBoardRow
            Dim rowCheckerBoardRow As CheckerBoardRow = CType(Me.NewRow,CheckerBoardRow)
            Dim columnValuesArray() As Object = New Object() {CBId, CBMenaionQ, CBTriodionQ, CBAfterCrossQ, CBDayQ, CBTrop1, CBTrop2, CBTrop3, CBTitular, CBKondakion, CBAntiphons, CBIsodhikon, CBTrisagion, CBHirmos, CBKinonikon, CBPostCom, CBApolysis, CBSpecial, CBLiturgy, CBGMA, CBOrthros, CBEpistle, CBGospel, CBEmpty1, CBEmpty2, CBEmpty3, CBEmpty4, CBEmpty5, CBEmpty6, CBEmpty7, CBEmpty8, CBEmpty9, CBEmpty10, CBEmpty11}
            rowCheckerBoardRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCheckerBoardRow)
            Return rowCheckerBoardRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByCBId(ByVal CBId As Integer) As CheckerBoardRow
            Return CType(Me.Rows.Find(New Object() {CBId}),CheckerBoardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CheckerBoardDataTable = CType(MyBase.Clone,CheckerBoardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CheckerBoardDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCBId = MyBase.Columns("CBId")
            Me.columnCBMenaionQ = MyBase.Columns("CBMenaionQ")
            Me.columnCBTriodionQ = MyBase.Columns("CBTriodionQ")
            Me.columnCBAfterCrossQ = MyBase.Columns("CBAfterCrossQ")
            Me.columnCBDayQ = MyBase.Columns("CBDayQ")
            Me.columnCBTrop1 = MyBase.Columns("CBTrop1")
            Me.columnCBTrop2 = MyBase.Columns("CBTrop2")
            Me.columnCBTrop3 = MyBase.Columns("CBTrop3")
            Me.columnCBTitular = MyBase.Columns("CBTitular")
            Me.columnCBKondakion = MyBase.Columns("CBKondakion")
            Me.columnCBAntiphons = MyBase.Columns("CBAntiphons")
            Me.columnCBIsodhikon = MyBase.Columns("CBIsodhikon")
            Me.columnCBTrisagion = MyBase.Columns("CBTrisagion")
            Me.columnCBHirmos = MyBase.Columns("CBHirmos")
            Me.columnCBKinonikon = MyBase.Columns("CBKinonikon")
            Me.columnCBPostCom = MyBase.Columns("CBPostCom")
            Me.columnCBApolysis = MyBase.Columns("CBApolysis")
            Me.columnCBSpecial = MyBase.Columns("CBSpecial")
            Me.columnCBLiturgy = MyBase.Columns("CBLiturgy")
            Me.columnCBGMA = MyBase.Columns("CBGMA")
            Me.columnCBOrthros = MyBase.Columns("CBOrthros")
            Me.columnCBEpistle = MyBase.Columns("CBEpistle")
            Me.columnCBGospel = MyBase.Columns("CBGospel")
            Me.columnCBEmpty1 = MyBase.Columns("CBEmpty1")
            Me.columnCBEmpty2 = MyBase.Columns("CBEmpty2")
            Me.columnCBEmpty3 = MyBase.Columns("CBEmpty3")
            Me.columnCBEmpty4 = MyBase.Columns("CBEmpty4")
            Me.columnCBEmpty5 = MyBase.Columns("CBEmpty5")
            Me.columnCBEmpty6 = MyBase.Columns("CBEmpty6")
            Me.columnCBEmpty7 = MyBase.Columns("CBEmpty7")
            Me.columnCBEmpty8 = MyBase.Columns("CBEmpty8")
            Me.columnCBEmpty9 = MyBase.Columns("CBEmpty9")
            Me.columnCBEmpty10 = MyBase.Columns("CBEmpty10")
            Me.columnCBEmpty11 = MyBase.Columns("CBEmpty11")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCBId = New Global.System.Data.DataColumn("CBId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBId)
            Me.columnCBMenaionQ = New Global.System.Data.DataColumn("CBMenaionQ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBMenaionQ)
            Me.columnCBTriodionQ = New Global.System.Data.DataColumn("CBTriodionQ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBTriodionQ)
            Me.columnCBAfterCrossQ = New Global.System.Data.DataColumn("CBAfterCrossQ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBAfterCrossQ)
            Me.columnCBDayQ = New Global.System.Data.DataColumn("CBDayQ", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBDayQ)
            Me.columnCBTrop1 = New Global.System.Data.DataColumn("CBTrop1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBTrop1)
            Me.columnCBTrop2 = New Global.System.Data.DataColumn("CBTrop2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBTrop2)
            Me.columnCBTrop3 = New Global.System.Data.DataColumn("CBTrop3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBTrop3)
            Me.columnCBTitular = New Global.System.Data.DataColumn("CBTitular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBTitular)
            Me.columnCBKondakion = New Global.System.Data.DataColumn("CBKondakion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBKondakion)
            Me.columnCBAntiphons = New Global.System.Data.DataColumn("CBAntiphons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBAntiphons)
            Me.columnCBIsodhikon = New Global.System.Data.DataColumn("CBIsodhikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBIsodhikon)
            Me.columnCBTrisagion = New Global.System.Data.DataColumn("CBTrisagion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBTrisagion)
            Me.columnCBHirmos = New Global.System.Data.DataColumn("CBHirmos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBHirmos)
            Me.columnCBKinonikon = New Global.System.Data.DataColumn("CBKinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBKinonikon)
            Me.columnCBPostCom = New Global.System.Data.DataColumn("CBPostCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBPostCom)
            Me.columnCBApolysis = New Global.System.Data.DataColumn("CBApolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBApolysis)
            Me.columnCBSpecial = New Global.System.Data.DataColumn("CBSpecial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBSpecial)
            Me.columnCBLiturgy = New Global.System.Data.DataColumn("CBLiturgy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBLiturgy)
            Me.columnCBGMA = New Global.System.Data.DataColumn("CBGMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBGMA)
            Me.columnCBOrthros = New Global.System.Data.DataColumn("CBOrthros", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBOrthros)
            Me.columnCBEpistle = New Global.System.Data.DataColumn("CBEpistle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEpistle)
            Me.columnCBGospel = New Global.System.Data.DataColumn("CBGospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBGospel)
            Me.columnCBEmpty1 = New Global.System.Data.DataColumn("CBEmpty1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEmpty1)
            Me.columnCBEmpty2 = New Global.System.Data.DataColumn("CBEmpty2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEmpty2)
            Me.columnCBEmpty3 = New Global.System.Data.DataColumn("CBEmpty3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEmpty3)
            Me.columnCBEmpty4 = New Global.System.Data.DataColumn("CBEmpty4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEmpty4)
            Me.columnCBEmpty5 = New Global.System.Data.DataColumn("CBEmpty5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEmpty5)
            Me.columnCBEmpty6 = New Global.System.Data.DataColumn("CBEmpty6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEmpty6)
            Me.columnCBEmpty7 = New Global.System.Data.DataColumn("CBEmpty7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEmpty7)
            Me.columnCBEmpty8 = New Global.System.Data.DataColumn("CBEmpty8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEmpty8)
            Me.columnCBEmpty9 = New Global.System.Data.DataColumn("CBEmpty9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEmpty9)
            Me.columnCBEmpty10 = New Global.System.Data.DataColumn("CBEmpty10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEmpty10)
            Me.columnCBEmpty11 = New Global.System.Data.DataColumn("CBEmpty11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBEmpty11)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCBId}, true))
            Me.columnCBId.AllowDBNull = false
            Me.columnCBId.Unique = true
            Me.columnCBTrop1.MaxLength = 5
            Me.columnCBTrop2.MaxLength = 5
            Me.columnCBTrop3.MaxLength = 5
            Me.columnCBTitular.MaxLength = 5
            Me.columnCBKondakion.MaxLength = 5
            Me.columnCBAntiphons.MaxLength = 5
            Me.columnCBIsodhikon.MaxLength = 5
            Me.columnCBTrisagion.MaxLength = 5
            Me.columnCBHirmos.MaxLength = 5
            Me.columnCBKinonikon.MaxLength = 5
            Me.columnCBPostCom.MaxLength = 5
            Me.columnCBApolysis.MaxLength = 5
            Me.columnCBSpecial.MaxLength = 5
            Me.columnCBLiturgy.MaxLength = 5
            Me.columnCBGMA.MaxLength = 2147483647
            Me.columnCBOrthros.MaxLength = 5
            Me.columnCBEpistle.MaxLength = 5
            Me.columnCBGospel.MaxLength = 5
            Me.columnCBEmpty1.MaxLength = 5
            Me.columnCBEmpty2.MaxLength = 5
            Me.columnCBEmpty3.MaxLength = 5
            Me.columnCBEmpty4.MaxLength = 5
            Me.columnCBEmpty5.MaxLength = 5
            Me.columnCBEmpty6.MaxLength = 5
            Me.columnCBEmpty7.MaxLength = 5
            Me.columnCBEmpty8.MaxLength = 5
            Me.columnCBEmpty9.MaxLength = 5
            Me.columnCBEmpty10.MaxLength = 5
            Me.columnCBEmpty11.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewCheckerBoardRow() As CheckerBoardRow
            Return CType(Me.NewRow,CheckerBoardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CheckerBoardRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CheckerBoardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CheckerBoardRowChanged(Me, New CheckerBoardRowChangeEvent(CType(e.Row,CheckerBoardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CheckerBoardRowChanging(Me, New CheckerBoardRowChangeEvent(CType(e.Row,CheckerBoardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CheckerBoardRowDeleted(Me, New CheckerBoardRowChangeEvent(CType(e.Row,CheckerBoardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CheckerBoardRowDeleting(Me, New CheckerBoardRowChangeEvent(CType(e.Row,CheckerBoardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveCheckerBoardRow(ByVal row As CheckerBoardRow)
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
            attribute2.FixedValue = "CheckerBoardDataTable"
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
    
End Class
