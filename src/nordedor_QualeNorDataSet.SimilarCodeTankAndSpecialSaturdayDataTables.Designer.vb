Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SimilarCodeTankDataTable
        Inherits Global.System.Data.TypedTableBase(Of SimilarCodeTankRow)
        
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
            attribute2.FixedValue = "SimilarCodeTankDataTable"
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
    Partial Public Class SpecialSaturdayDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecialSaturdayRow)
        
        Private _columnSSAT_Index As Global.System.Data.DataColumn
        
        Private _columnSSAT_Reference As Global.System.Data.DataColumn
        
        Private _columnSSAT_Feast As Global.System.Data.DataColumn
        
        Private _columnSSAT_Class As Global.System.Data.DataColumn
        
        Private _columnSSAT_Orthros_Gospel As Global.System.Data.DataColumn
        
        Private _columnSSAT_Liturgy_Type As Global.System.Data.DataColumn
        
        Private _columnSSAT_Antiphons As Global.System.Data.DataColumn
        
        Private _columnSSAT_Isozikon As Global.System.Data.DataColumn
        
        Private _columnSSAT_Troparion1 As Global.System.Data.DataColumn
        
        Private _columnSSAT_Troparion2 As Global.System.Data.DataColumn
        
        Private _columnSSAT_Troparion3 As Global.System.Data.DataColumn
        
        Private _columnSSAT_Kondakion1 As Global.System.Data.DataColumn
        
        Private _columnSSAT_Kondakion2 As Global.System.Data.DataColumn
        
        Private _columnSSAT_Trisagion As Global.System.Data.DataColumn
        
        Private _columnSSAT_Liturgy_Epistle As Global.System.Data.DataColumn
        
        Private _columnSSAT_Liturgy_Gospel As Global.System.Data.DataColumn
        
        Private _columnSSAT_Hirmos As Global.System.Data.DataColumn
        
        Private _columnSSAT_Kinonikon As Global.System.Data.DataColumn
        
        Private _columnSSAT_Post_Communion As Global.System.Data.DataColumn
        
        Private _columnSSAT_Apolysis As Global.System.Data.DataColumn
        
        Private _columnSSAT_Special_Blessings As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SpecialSaturday"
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
        Public ReadOnly Property _SSAT_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Reference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_FeastColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Feast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_ClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_Orthros_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Orthros_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_Liturgy_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Liturgy_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_AntiphonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Antiphons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_IsozikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Isozikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_Troparion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Troparion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_Troparion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Troparion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_Troparion3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Troparion3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_Kondakion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Kondakion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_Kondakion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Kondakion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_TrisagionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Trisagion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_Liturgy_EpistleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Liturgy_Epistle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_Liturgy_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Liturgy_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_HirmosColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Hirmos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_KinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Kinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_Post_CommunionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Post_Communion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_ApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Apolysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _SSAT_Special_BlessingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSSAT_Special_Blessings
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SpecialSaturdayRow
            Get
                Return CType(Me.Rows(index),SpecialSaturdayRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SpecialSaturdayRowChanging As SpecialSaturdayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SpecialSaturdayRowChanged As SpecialSaturdayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SpecialSaturdayRowDeleting As SpecialSaturdayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SpecialSaturdayRowDeleted As SpecialSaturdayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddSpecialSaturdayRow(ByVal row As SpecialSaturdayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddSpecialSaturdayRow( _
                    ByVal _SSAT_Index As Integer,  _
                    ByVal _SSAT_Reference As Integer,  _
                    ByVal _SSAT_Feast As String,  _
                    ByVal _SSAT_Class As Byte,  _
                    ByVal _SSAT_Orthros_Gospel As String,  _
                    ByVal _SSAT_Liturgy_Type As Byte,  _
                    ByVal _SSAT_Antiphons As String,  _
                    ByVal _SSAT_Isozikon As String,  _
                    ByVal _SSAT_Troparion1 As String,  _
                    ByVal _SSAT_Troparion2 As String,  _
                    ByVal _SSAT_Troparion3 As String,  _
                    ByVal _SSAT_Kondakion1 As String,  _
                    ByVal _SSAT_Kondakion2 As String,  _
                    ByVal _SSAT_Trisagion As Byte,  _
                    ByVal _SSAT_Liturgy_Epistle As String,  _
                    ByVal _SSAT_Liturgy_Gospel As String,  _
                    ByVal _SSAT_Hirmos As Byte,  _
                    ByVal _SSAT_Kinonikon As String,  _
                    ByVal _SSAT_Post_Communion As String,  _
                    ByVal _SSAT_Apolysis As String,  _
                    ByVal _SSAT_Special_Blessings As Byte) As SpecialSaturdayRow
            Dim rowSpecialSaturdayRow As SpecialSaturdayRow = CType(Me.NewRow,SpecialSaturdayRow)
            Dim columnValuesArray() As Object = New Object() {_SSAT_Index, _SSAT_Reference, _SSAT_Feast, _SSAT_Class, _SSAT_Orthros_Gospel, _SSAT_Liturgy_Type, _SSAT_Antiphons, _SSAT_Isozikon, _SSAT_Troparion1, _SSAT_Troparion2, _SSAT_Troparion3, _SSAT_Kondakion1, _SSAT_Kondakion2, _SSAT_Trisagion, _SSAT_Liturgy_Epistle, _SSAT_Liturgy_Gospel, _SSAT_Hirmos, _SSAT_Kinonikon, _SSAT_Post_Communion, _SSAT_Apolysis, _SSAT_Special_Blessings}
            rowSpecialSaturdayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSpecialSaturdayRow)
            Return rowSpecialSaturdayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_SSAT_Index(ByVal _SSAT_Index As Integer) As SpecialSaturdayRow
            Return CType(Me.Rows.Find(New Object() {_SSAT_Index}),SpecialSaturdayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SpecialSaturdayDataTable = CType(MyBase.Clone,SpecialSaturdayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SpecialSaturdayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnSSAT_Index = MyBase.Columns("SSAT-Index")
            Me._columnSSAT_Reference = MyBase.Columns("SSAT-Reference")
            Me._columnSSAT_Feast = MyBase.Columns("SSAT-Feast")
            Me._columnSSAT_Class = MyBase.Columns("SSAT-Class")
            Me._columnSSAT_Orthros_Gospel = MyBase.Columns("SSAT-Orthros Gospel")
            Me._columnSSAT_Liturgy_Type = MyBase.Columns("SSAT-Liturgy Type")
            Me._columnSSAT_Antiphons = MyBase.Columns("SSAT-Antiphons")
            Me._columnSSAT_Isozikon = MyBase.Columns("SSAT-Isozikon")
            Me._columnSSAT_Troparion1 = MyBase.Columns("SSAT-Troparion1")
            Me._columnSSAT_Troparion2 = MyBase.Columns("SSAT-Troparion2")
            Me._columnSSAT_Troparion3 = MyBase.Columns("SSAT-Troparion3")
            Me._columnSSAT_Kondakion1 = MyBase.Columns("SSAT-Kondakion1")
            Me._columnSSAT_Kondakion2 = MyBase.Columns("SSAT-Kondakion2")
            Me._columnSSAT_Trisagion = MyBase.Columns("SSAT-Trisagion")
            Me._columnSSAT_Liturgy_Epistle = MyBase.Columns("SSAT-Liturgy Epistle")
            Me._columnSSAT_Liturgy_Gospel = MyBase.Columns("SSAT-Liturgy Gospel")
            Me._columnSSAT_Hirmos = MyBase.Columns("SSAT-Hirmos")
            Me._columnSSAT_Kinonikon = MyBase.Columns("SSAT-Kinonikon")
            Me._columnSSAT_Post_Communion = MyBase.Columns("SSAT-Post Communion")
            Me._columnSSAT_Apolysis = MyBase.Columns("SSAT-Apolysis")
            Me._columnSSAT_Special_Blessings = MyBase.Columns("SSAT-Special Blessings")
        End Sub
        
    End Class
    
End Class
