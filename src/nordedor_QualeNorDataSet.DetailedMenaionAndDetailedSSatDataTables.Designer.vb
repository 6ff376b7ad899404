Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailedMenaionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailedMenaionRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DetailedMenaionRowChangingEvent) Is Nothing) Then
                RaiseEvent DetailedMenaionRowChanging(Me, New DetailedMenaionRowChangeEvent(CType(e.Row,DetailedMenaionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DetailedMenaionRowDeletedEvent) Is Nothing) Then
                RaiseEvent DetailedMenaionRowDeleted(Me, New DetailedMenaionRowChangeEvent(CType(e.Row,DetailedMenaionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DetailedMenaionRowDeletingEvent) Is Nothing) Then
                RaiseEvent DetailedMenaionRowDeleting(Me, New DetailedMenaionRowChangeEvent(CType(e.Row,DetailedMenaionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveDetailedMenaionRow(ByVal row As DetailedMenaionRow)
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
            attribute2.FixedValue = "DetailedMenaionDataTable"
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
    Partial Public Class DetailedSSatDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailedSSatRow)
        
        Private _columndSt_Index As Global.System.Data.DataColumn
        
        Private _columndSt_Antiphons As Global.System.Data.DataColumn
        
        Private _columndSt_Isozikon As Global.System.Data.DataColumn
        
        Private _columndSt_Troparion1 As Global.System.Data.DataColumn
        
        Private _columndSt_Troparion2 As Global.System.Data.DataColumn
        
        Private _columndSt_Troparion3 As Global.System.Data.DataColumn
        
        Private _columndSt_Kondakion1 As Global.System.Data.DataColumn
        
        Private _columndSt_Kondakion2 As Global.System.Data.DataColumn
        
        Private _columndSt_Trisagion As Global.System.Data.DataColumn
        
        Private _columndSt_Liturgy_Epistle As Global.System.Data.DataColumn
        
        Private _columndSt_Liturgy_Gospel As Global.System.Data.DataColumn
        
        Private _columndSt_Hirmos As Global.System.Data.DataColumn
        
        Private _columndSt_Kinonikon As Global.System.Data.DataColumn
        
        Private _columndSt_Apolysis As Global.System.Data.DataColumn
        
        Private _columndSt_Field1 As Global.System.Data.DataColumn
        
        Private _columndSt_Field2 As Global.System.Data.DataColumn
        
        Private _columndSt_Field3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DetailedSSat"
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
        Public ReadOnly Property _dSt_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_AntiphonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Antiphons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_IsozikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Isozikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_Troparion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Troparion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_Troparion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Troparion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_Troparion3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Troparion3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_Kondakion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Kondakion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_Kondakion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Kondakion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_TrisagionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Trisagion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_Liturgy_EpistleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Liturgy_Epistle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_Liturgy_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Liturgy_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_HirmosColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Hirmos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_KinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Kinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_ApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Apolysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_Field1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Field1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_Field2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Field2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dSt_Field3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndSt_Field3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetailedSSatRow
            Get
                Return CType(Me.Rows(index),DetailedSSatRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedSSatRowChanging As DetailedSSatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedSSatRowChanged As DetailedSSatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedSSatRowDeleting As DetailedSSatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedSSatRowDeleted As DetailedSSatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddDetailedSSatRow(ByVal row As DetailedSSatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddDetailedSSatRow( _
                    ByVal _dSt_Index As Integer,  _
                    ByVal _dSt_Antiphons As String,  _
                    ByVal _dSt_Isozikon As String,  _
                    ByVal _dSt_Troparion1 As String,  _
                    ByVal _dSt_Troparion2 As String,  _
                    ByVal _dSt_Troparion3 As String,  _
                    ByVal _dSt_Kondakion1 As String,  _
                    ByVal _dSt_Kondakion2 As String,  _
                    ByVal _dSt_Trisagion As String,  _
                    ByVal _dSt_Liturgy_Epistle As String,  _
                    ByVal _dSt_Liturgy_Gospel As String,  _
                    ByVal _dSt_Hirmos As String,  _
                    ByVal _dSt_Kinonikon As String,  _
                    ByVal _dSt_Apolysis As String,  _
                    ByVal _dSt_Field1 As String,  _
                    ByVal _dSt_Field2 As String,  _
                    ByVal _dSt_Field3 As String) As DetailedSSatRow
            Dim rowDetailedSSatRow As DetailedSSatRow = CType(Me.NewRow,DetailedSSatRow)
            Dim columnValuesArray() As Object = New Object() {_dSt_Index, _dSt_Antiphons, _dSt_Isozikon, _dSt_Troparion1, _dSt_Troparion2, _dSt_Troparion3, _dSt_Kondakion1, _dSt_Kondakion2, _dSt_Trisagion, _dSt_Liturgy_Epistle, _dSt_Liturgy_Gospel, _dSt_Hirmos, _dSt_Kinonikon, _dSt_Apolysis, _dSt_Field1, _dSt_Field2, _dSt_Field3}
            rowDetailedSSatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetailedSSatRow)
            Return rowDetailedSSatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_dSt_Index(ByVal _dSt_Index As Integer) As DetailedSSatRow
            Return CType(Me.Rows.Find(New Object() {_dSt_Index}),DetailedSSatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetailedSSatDataTable = CType(MyBase.Clone,DetailedSSatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetailedSSatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columndSt_Index = MyBase.Columns("dSt-Index")
            Me._columndSt_Antiphons = MyBase.Columns("dSt-Antiphons")
            Me._columndSt_Isozikon = MyBase.Columns("dSt-Isozikon")
            Me._columndSt_Troparion1 = MyBase.Columns("dSt-Troparion1")
            Me._columndSt_Troparion2 = MyBase.Columns("dSt-Troparion2")
            Me._columndSt_Troparion3 = MyBase.Columns("dSt-Troparion3")
            Me._columndSt_Kondakion1 = MyBase.Columns("dSt-Kondakion1")
            Me._columndSt_Kondakion2 = MyBase.Columns("dSt-Kondakion2")
            Me._columndSt_Trisagion = MyBase.Columns("dSt-Trisagion")
            Me._columndSt_Liturgy_Epistle = MyBase.Columns("dSt-Liturgy Epistle")
            Me._columndSt_Liturgy_Gospel = MyBase.Columns("dSt-Liturgy Gospel")
            Me._columndSt_Hirmos = MyBase.Columns("dSt-Hirmos")
            Me._columndSt_Kinonikon = MyBase.Columns("dSt-Kinonikon")
            Me._columndSt_Apolysis = MyBase.Columns("dSt-Apolysis")
            Me._columndSt_Field1 = MyBase.Columns("dSt-Field1")
            Me._columndSt_Field2 = MyBase.Columns("dSt-Field2")
            Me._columndSt_Field3 = MyBase.Columns("dSt-Field3")
        End Sub
        
    End Class
    
End Class
