Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TriodionDataTable
        Inherits Global.System.Data.TypedTableBase(Of TriodionRow)
        
        Private _columnT_Index As Global.System.Data.DataColumn
        
        Private _columnT_Reference As Global.System.Data.DataColumn
        
        Private _columnT_Feast As Global.System.Data.DataColumn
        
        Private _columnT_Class As Global.System.Data.DataColumn
        
        Private _columnT_Orthros_Gospel As Global.System.Data.DataColumn
        
        Private _columnT_Liturgy_Type As Global.System.Data.DataColumn
        
        Private _columnT_Antiphons As Global.System.Data.DataColumn
        
        Private _columnT_Isozikon As Global.System.Data.DataColumn
        
        Private _columnT_Troparion1 As Global.System.Data.DataColumn
        
        Private _columnT_Troparion2 As Global.System.Data.DataColumn
        
        Private _columnT_Troparion3 As Global.System.Data.DataColumn
        
        Private _columnT_Kondakion1 As Global.System.Data.DataColumn
        
        Private _columnT_Kondakion2 As Global.System.Data.DataColumn
        
        Private _columnT_Trisagion As Global.System.Data.DataColumn
        
        Private _columnT_Liturgy_Epistle As Global.System.Data.DataColumn
        
        Private _columnT_Liturgy_Gospel As Global.System.Data.DataColumn
        
        Private _columnT_Hirmos As Global.System.Data.DataColumn
        
        Private _columnT_Kinonikon As Global.System.Data.DataColumn
        
        Private _columnT_Post_Communion As Global.System.Data.DataColumn
        
        Private _columnT_Apolysis As Global.System.Data.DataColumn
        
        Private _columnT_Special_Blessings As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Triodion"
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
        Public ReadOnly Property _T_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Reference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_FeastColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Feast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_ClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_Orthros_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Orthros_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_Liturgy_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Liturgy_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_AntiphonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Antiphons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_IsozikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Isozikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_Troparion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Troparion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_Troparion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Troparion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_Troparion3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Troparion3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_Kondakion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Kondakion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_Kondakion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Kondakion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_TrisagionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Trisagion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_Liturgy_EpistleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Liturgy_Epistle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_Liturgy_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Liturgy_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_HirmosColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Hirmos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_KinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Kinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_Post_CommunionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Post_Communion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_ApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Apolysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _T_Special_BlessingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnT_Special_Blessings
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As TriodionRow
            Get
                Return CType(Me.Rows(index),TriodionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TriodionRowChanging As TriodionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TriodionRowChanged As TriodionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TriodionRowDeleting As TriodionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TriodionRowDeleted As TriodionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddTriodionRow(ByVal row As TriodionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddTriodionRow( _
                    ByVal _T_Index As Integer,  _
                    ByVal _T_Reference As Integer,  _
                    ByVal _T_Feast As String,  _
                    ByVal _T_Class As Byte,  _
                    ByVal _T_Orthros_Gospel As String,  _
                    ByVal _T_Liturgy_Type As Byte,  _
                    ByVal _T_Antiphons As String,  _
                    ByVal _T_Isozikon As String,  _
                    ByVal _T_Troparion1 As String,  _
                    ByVal _T_Troparion2 As String,  _
                    ByVal _T_Troparion3 As String,  _
                    ByVal _T_Kondakion1 As String,  _
                    ByVal _T_Kondakion2 As String,  _
                    ByVal _T_Trisagion As String,  _
                    ByVal _T_Liturgy_Epistle As String,  _
                    ByVal _T_Liturgy_Gospel As String,  _
                    ByVal _T_Hirmos As String,  _
                    ByVal _T_Kinonikon As String,  _
                    ByVal _T_Post_Communion As String,  _
                    ByVal _T_Apolysis As String,  _
                    ByVal _T_Special_Blessings As String) As TriodionRow
            Dim rowTriodionRow As TriodionRow = CType(Me.NewRow,TriodionRow)
            Dim columnValuesArray() As Object = New Object() {_T_Index, _T_Reference, _T_Feast, _T_Class, _T_Orthros_Gospel, _T_Liturgy_Type, _T_Antiphons, _T_Isozikon, _T_Troparion1, _T_Troparion2, _T_Troparion3, _T_Kondakion1, _T_Kondakion2, _T_Trisagion, _T_Liturgy_Epistle, _T_Liturgy_Gospel, _T_Hirmos, _T_Kinonikon, _T_Post_Communion, _T_Apolysis, _T_Special_Blessings}
            rowTriodionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTriodionRow)
            Return rowTriodionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_T_Index(ByVal _T_Index As Integer) As TriodionRow
            Return CType(Me.Rows.Find(New Object() {_T_Index}),TriodionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TriodionDataTable = CType(MyBase.Clone,TriodionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TriodionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnT_Index = MyBase.Columns("T-Index")
            Me._columnT_Reference = MyBase.Columns("T-Reference")
            Me._columnT_Feast = MyBase.Columns("T-Feast")
            Me._columnT_Class = MyBase.Columns("T-Class")
            Me._columnT_Orthros_Gospel = MyBase.Columns("T-Orthros Gospel")
            Me._columnT_Liturgy_Type = MyBase.Columns("T-Liturgy Type")
            Me._columnT_Antiphons = MyBase.Columns("T-Antiphons")
            Me._columnT_Isozikon = MyBase.Columns("T-Isozikon")
            Me._columnT_Troparion1 = MyBase.Columns("T-Troparion1")
            Me._columnT_Troparion2 = MyBase.Columns("T-Troparion2")
            Me._columnT_Troparion3 = MyBase.Columns("T-Troparion3")
            Me._columnT_Kondakion1 = MyBase.Columns("T-Kondakion1")
            Me._columnT_Kondakion2 = MyBase.Columns("T-Kondakion2")
            Me._columnT_Trisagion = MyBase.Columns("T-Trisagion")
            Me._columnT_Liturgy_Epistle = MyBase.Columns("T-Liturgy Epistle")
            Me._columnT_Liturgy_Gospel = MyBase.Columns("T-Liturgy Gospel")
            Me._columnT_Hirmos = MyBase.Columns("T-Hirmos")
            Me._columnT_Kinonikon = MyBase.Columns("T-Kinonikon")
            Me._columnT_Post_Communion = MyBase.Columns("T-Post Communion")
            Me._columnT_Apolysis = MyBase.Columns("T-Apolysis")
            Me._columnT_Special_Blessings = MyBase.Columns("T-Special Blessings")
        End Sub
        
    End Class
    
End Class
