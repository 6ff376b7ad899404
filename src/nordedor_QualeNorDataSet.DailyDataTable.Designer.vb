Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DailyDataTable
        Inherits Global.System.Data.TypedTableBase(Of DailyRow)
        
        Private _columnD_Index As Global.System.Data.DataColumn
        
        Private _columnD_Reference As Global.System.Data.DataColumn
        
        Private _columnD_Antiphons_Prayer As Global.System.Data.DataColumn
        
        Private _columnD_Antiphons As Global.System.Data.DataColumn
        
        Private _columnD_Isozikon As Global.System.Data.DataColumn
        
        Private _columnD_Troparion1 As Global.System.Data.DataColumn
        
        Private _columnD_Troparion2 As Global.System.Data.DataColumn
        
        Private _columnD_Theotokion As Global.System.Data.DataColumn
        
        Private _columnD_Kondakion1 As Global.System.Data.DataColumn
        
        Private _columnD_Kondakion2 As Global.System.Data.DataColumn
        
        Private _columnD_Trisagion As Global.System.Data.DataColumn
        
        Private _columnD_Prokimenon As Global.System.Data.DataColumn
        
        Private _columnD_Liturgy_Epistle As Global.System.Data.DataColumn
        
        Private _columnD_Alleluia As Global.System.Data.DataColumn
        
        Private _columnD_Liturgy_Gospel As Global.System.Data.DataColumn
        
        Private _columnD_Hirmos As Global.System.Data.DataColumn
        
        Private _columnD_Kinonikon As Global.System.Data.DataColumn
        
        Private _columnD_Post_Communion As Global.System.Data.DataColumn
        
        Private _columnD_Apolysis As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Daily"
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
        Public ReadOnly Property _D_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Reference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_Antiphons_PrayerColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Antiphons_Prayer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_AntiphonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Antiphons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_IsozikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Isozikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_Troparion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Troparion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_Troparion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Troparion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_TheotokionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Theotokion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_Kondakion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Kondakion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_Kondakion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Kondakion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_TrisagionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Trisagion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_ProkimenonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Prokimenon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_Liturgy_EpistleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Liturgy_Epistle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_AlleluiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Alleluia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_Liturgy_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Liturgy_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_HirmosColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Hirmos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_KinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Kinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_Post_CommunionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Post_Communion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _D_ApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_Apolysis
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DailyRow
            Get
                Return CType(Me.Rows(index),DailyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DailyRowChanging As DailyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DailyRowChanged As DailyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DailyRowDeleting As DailyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DailyRowDeleted As DailyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddDailyRow(ByVal row As DailyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddDailyRow( _
                    ByVal _D_Index As Integer,  _
                    ByVal _D_Reference As Byte,  _
                    ByVal _D_Antiphons_Prayer As Byte,  _
                    ByVal _D_Antiphons As String,  _
                    ByVal _D_Isozikon As String,  _
                    ByVal _D_Troparion1 As String,  _
                    ByVal _D_Troparion2 As String,  _
                    ByVal _D_Theotokion As String,  _
                    ByVal _D_Kondakion1 As String,  _
                    ByVal _D_Kondakion2 As String,  _
                    ByVal _D_Trisagion As String,  _
                    ByVal _D_Prokimenon As String,  _
                    ByVal _D_Liturgy_Epistle As String,  _
                    ByVal _D_Alleluia As String,  _
                    ByVal _D_Liturgy_Gospel As String,  _
                    ByVal _D_Hirmos As String,  _
                    ByVal _D_Kinonikon As String,  _
                    ByVal _D_Post_Communion As String,  _
                    ByVal _D_Apolysis As String) As DailyRow
            Dim rowDailyRow As DailyRow = CType(Me.NewRow,DailyRow)
            Dim columnValuesArray() As Object = New Object() {_D_Index, _D_Reference, _D_Antiphons_Prayer, _D_Antiphons, _D_Isozikon, _D_Troparion1, _D_Troparion2, _D_Theotokion, _D_Kondakion1, _D_Kondakion2, _D_Trisagion, _D_Prokimenon, _D_Liturgy_Epistle, _D_Alleluia, _D_Liturgy_Gospel, _D_Hirmos, _D_Kinonikon, _D_Post_Communion, _D_Apolysis}
            rowDailyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDailyRow)
            Return rowDailyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_D_Index(ByVal _D_Index As Integer) As DailyRow
            Return CType(Me.Rows.Find(New Object() {_D_Index}),DailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DailyDataTable = CType(MyBase.Clone,DailyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DailyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnD_Index = MyBase.Columns("D-Index")
            Me._columnD_Reference = MyBase.Columns("D-Reference")
            Me._columnD_Antiphons_Prayer = MyBase.Columns("D-Antiphons Prayer")
            Me._columnD_Antiphons = MyBase.Columns("D-Antiphons")
            Me._columnD_Isozikon = MyBase.Columns("D-Isozikon")
            Me._columnD_Troparion1 = MyBase.Columns("D-Troparion1")
            Me._columnD_Troparion2 = MyBase.Columns("D-Troparion2")
            Me._columnD_Theotokion = MyBase.Columns("D-Theotokion")
            Me._columnD_Kondakion1 = MyBase.Columns("D-Kondakion1")
            Me._columnD_Kondakion2 = MyBase.Columns("D-Kondakion2")
            Me._columnD_Trisagion = MyBase.Columns("D-Trisagion")
            Me._columnD_Prokimenon = MyBase.Columns("D-Prokimenon")
            Me._columnD_Liturgy_Epistle = MyBase.Columns("D-Liturgy Epistle")
            Me._columnD_Alleluia = MyBase.Columns("D-Alleluia")
            Me._columnD_Liturgy_Gospel = MyBase.Columns("D-Liturgy Gospel")
            Me._columnD_Hirmos = MyBase.Columns("D-Hirmos")
            Me._columnD_Kinonikon = MyBase.Columns("D-Kinonikon")
            Me._columnD_Post_Communion = MyBase.Columns("D-Post Communion")
            Me._columnD_Apolysis = MyBase.Columns("D-Apolysis")
        End Sub
        
    End Class
    
End Class
