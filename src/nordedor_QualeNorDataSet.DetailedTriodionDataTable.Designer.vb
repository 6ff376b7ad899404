Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailedTriodionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailedTriodionRow)
        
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
        Public ReadOnly Property _dt_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_AntiphonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Antiphons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_IsozikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Isozikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_Troparion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Troparion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_Troparion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Troparion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_Troparion3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Troparion3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_Kondakion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Kondakion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_Kondakion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Kondakion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_TrisagionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Trisagion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_Liturgy_EpistleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Liturgy_Epistle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_Liturgy_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Liturgy_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_HirmosColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Hirmos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_KinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Kinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_ApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Apolysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_Field1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Field1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_Field2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Field2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dt_Field3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndt_Field3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetailedTriodionRow
            Get
                Return CType(Me.Rows(index),DetailedTriodionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedTriodionRowChanging As DetailedTriodionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedTriodionRowChanged As DetailedTriodionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedTriodionRowDeleting As DetailedTriodionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedTriodionRowDeleted As DetailedTriodionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddDetailedTriodionRow(ByVal row As DetailedTriodionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddDetailedTriodionRow( _
                    ByVal _dt_Index As Integer,  _
                    ByVal _dt_Antiphons As String,  _
                    ByVal _dt_Isozikon As String,  _
                    ByVal _dt_Troparion1 As String,  _
                    ByVal _dt_Troparion2 As String,  _
                    ByVal _dt_Troparion3 As String,  _
                    ByVal _dt_Kondakion1 As String,  _
                    ByVal _dt_Kondakion2 As String,  _
                    ByVal _dt_Trisagion As String,  _
                    ByVal _dt_Liturgy_Epistle As String,  _
                    ByVal _dt_Liturgy_Gospel As String,  _
                    ByVal _dt_Hirmos As String,  _
                    ByVal _dt_Kinonikon As String,  _
                    ByVal _dt_Apolysis As String,  _
                    ByVal _dt_Field1 As String,  _
                    ByVal _dt_Field2 As String,  _
                    ByVal _dt_Field3 As String) As DetailedTriodionRow
            Dim rowDetailedTriodionRow As DetailedTriodionRow = CType(Me.NewRow,DetailedTriodionRow)
            Dim columnValuesArray() As Object = New Object() {_dt_Index, _dt_Antiphons, _dt_Isozikon, _dt_Troparion1, _dt_Troparion2, _dt_Troparion3, _dt_Kondakion1, _dt_Kondakion2, _dt_Trisagion, _dt_Liturgy_Epistle, _dt_Liturgy_Gospel, _dt_Hirmos, _dt_Kinonikon, _dt_Apolysis, _dt_Field1, _dt_Field2, _dt_Field3}
            rowDetailedTriodionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetailedTriodionRow)
            Return rowDetailedTriodionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_dt_Index(ByVal _dt_Index As Integer) As DetailedTriodionRow
            Return CType(Me.Rows.Find(New Object() {_dt_Index}),DetailedTriodionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetailedTriodionDataTable = CType(MyBase.Clone,DetailedTriodionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetailedTriodionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columndt_Index = MyBase.Columns("dt-Index")
            Me._columndt_Antiphons = MyBase.Columns("dt-Antiphons")
            Me._columndt_Isozikon = MyBase.Columns("dt-Isozikon")
            Me._columndt_Troparion1 = MyBase.Columns("dt-Troparion1")
            Me._columndt_Troparion2 = MyBase.Columns("dt-Troparion2")
            Me._columndt_Troparion3 = MyBase.Columns("dt-Troparion3")
            Me._columndt_Kondakion1 = MyBase.Columns("dt-Kondakion1")
            Me._columndt_Kondakion2 = MyBase.Columns("dt-Kondakion2")
            Me._columndt_Trisagion = MyBase.Columns("dt-Trisagion")
            Me._columndt_Liturgy_Epistle = MyBase.Columns("dt-Liturgy Epistle")
            Me._columndt_Liturgy_Gospel = MyBase.Columns("dt-Liturgy Gospel")
            Me._columndt_Hirmos = MyBase.Columns("dt-Hirmos")
            Me._columndt_Kinonikon = MyBase.Columns("dt-Kinonikon")
            Me._columndt_Apolysis = MyBase.Columns("dt-Apolysis")
            Me._columndt_Field1 = MyBase.Columns("dt-Field1")
            Me._columndt_Field2 = MyBase.Columns("dt-Field2")
            Me._columndt_Field3 = MyBase.Columns("dt-Field3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columndt_Index = New Global.System.Data.DataColumn("dt-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Index")
            _columndt_Index.ExtendedProperties.Add("Generator_UserColumnName", "dt-Index")
            MyBase.Columns.Add(Me._columndt_Index)
            Me._columndt_Antiphons = New Global.System.Data.DataColumn("dt-Antiphons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Antiphons.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Antiphons")
            _columndt_Antiphons.ExtendedProperties.Add("Generator_UserColumnName", "dt-Antiphons")
            MyBase.Columns.Add(Me._columndt_Antiphons)
            Me._columndt_Isozikon = New Global.System.Data.DataColumn("dt-Isozikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Isozikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Isozikon")
            _columndt_Isozikon.ExtendedProperties.Add("Generator_UserColumnName", "dt-Isozikon")
            MyBase.Columns.Add(Me._columndt_Isozikon)
            Me._columndt_Troparion1 = New Global.System.Data.DataColumn("dt-Troparion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Troparion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Troparion1")
            _columndt_Troparion1.ExtendedProperties.Add("Generator_UserColumnName", "dt-Troparion1")
            MyBase.Columns.Add(Me._columndt_Troparion1)
            Me._columndt_Troparion2 = New Global.System.Data.DataColumn("dt-Troparion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Troparion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Troparion2")
            _columndt_Troparion2.ExtendedProperties.Add("Generator_UserColumnName", "dt-Troparion2")
            MyBase.Columns.Add(Me._columndt_Troparion2)
            Me._columndt_Troparion3 = New Global.System.Data.DataColumn("dt-Troparion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Troparion3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Troparion3")
            _columndt_Troparion3.ExtendedProperties.Add("Generator_UserColumnName", "dt-Troparion3")
            MyBase.Columns.Add(Me._columndt_Troparion3)
            Me._columndt_Kondakion1 = New Global.System.Data.DataColumn("dt-Kondakion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Kondakion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Kondakion1")
            _columndt_Kondakion1.ExtendedProperties.Add("Generator_UserColumnName", "dt-Kondakion1")
            MyBase.Columns.Add(Me._columndt_Kondakion1)
            Me._columndt_Kondakion2 = New Global.System.Data.DataColumn("dt-Kondakion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Kondakion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Kondakion2")
            _columndt_Kondakion2.ExtendedProperties.Add("Generator_UserColumnName", "dt-Kondakion2")
            MyBase.Columns.Add(Me._columndt_Kondakion2)
            Me._columndt_Trisagion = New Global.System.Data.DataColumn("dt-Trisagion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Trisagion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Trisagion")
            _columndt_Trisagion.ExtendedProperties.Add("Generator_UserColumnName", "dt-Trisagion")
            MyBase.Columns.Add(Me._columndt_Trisagion)
            Me._columndt_Liturgy_Epistle = New Global.System.Data.DataColumn("dt-Liturgy Epistle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Liturgy_Epistle.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Liturgy_Epistle")
            _columndt_Liturgy_Epistle.ExtendedProperties.Add("Generator_UserColumnName", "dt-Liturgy Epistle")
            MyBase.Columns.Add(Me._columndt_Liturgy_Epistle)
            Me._columndt_Liturgy_Gospel = New Global.System.Data.DataColumn("dt-Liturgy Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Liturgy_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Liturgy_Gospel")
            _columndt_Liturgy_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "dt-Liturgy Gospel")
            MyBase.Columns.Add(Me._columndt_Liturgy_Gospel)
            Me._columndt_Hirmos = New Global.System.Data.DataColumn("dt-Hirmos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Hirmos.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Hirmos")
            _columndt_Hirmos.ExtendedProperties.Add("Generator_UserColumnName", "dt-Hirmos")
            MyBase.Columns.Add(Me._columndt_Hirmos)
            Me._columndt_Kinonikon = New Global.System.Data.DataColumn("dt-Kinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Kinonikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Kinonikon")
            _columndt_Kinonikon.ExtendedProperties.Add("Generator_UserColumnName", "dt-Kinonikon")
            MyBase.Columns.Add(Me._columndt_Kinonikon)
            Me._columndt_Apolysis = New Global.System.Data.DataColumn("dt-Apolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Apolysis.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Apolysis")
            _columndt_Apolysis.ExtendedProperties.Add("Generator_UserColumnName", "dt-Apolysis")
            MyBase.Columns.Add(Me._columndt_Apolysis)
            Me._columndt_Field1 = New Global.System.Data.DataColumn("dt-Field1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Field1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Field1")
            _columndt_Field1.ExtendedProperties.Add("Generator_UserColumnName", "dt-Field1")
            MyBase.Columns.Add(Me._columndt_Field1)
            Me._columndt_Field2 = New Global.System.Data.DataColumn("dt-Field2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Field2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Field2")
            _columndt_Field2.ExtendedProperties.Add("Generator_UserColumnName", "dt-Field2")
            MyBase.Columns.Add(Me._columndt_Field2)
            Me._columndt_Field3 = New Global.System.Data.DataColumn("dt-Field3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            _columndt_Field3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndt_Field3")
            _columndt_Field3.ExtendedProperties.Add("Generator_UserColumnName", "dt-Field3")
            MyBase.Columns.Add(Me._columndt_Field3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columndt_Index}, true))
            Me._columndt_Index.AllowDBNull = false
            Me._columndt_Index.Unique = true
            Me._columndt_Antiphons.MaxLength = 2147483647
            Me._columndt_Isozikon.MaxLength = 2147483647
            Me._columndt_Troparion1.MaxLength = 2147483647
            Me._columndt_Troparion2.MaxLength = 2147483647
            Me._columndt_Troparion3.MaxLength = 2147483647
            Me._columndt_Kondakion1.MaxLength = 2147483647
            Me._columndt_Kondakion2.MaxLength = 2147483647
            Me._columndt_Trisagion.MaxLength = 2147483647
            Me._columndt_Liturgy_Epistle.MaxLength = 2147483647
            Me._columndt_Liturgy_Gospel.MaxLength = 2147483647
            Me._columndt_Hirmos.MaxLength = 2147483647
            Me._columndt_Kinonikon.MaxLength = 2147483647
            Me._columndt_Apolysis.MaxLength = 2147483647
            Me._columndt_Field1.MaxLength = 2147483647
            Me._columndt_Field2.MaxLength = 2147483647
            Me._columndt_Field3.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewDetailedTriodionRow() As DetailedTriodionRow
            Return CType(Me.NewRow,DetailedTriodionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetailedTriodionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetailedTriodionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DetailedTriodionRowChangedEvent) Is Nothing) Then
                RaiseEvent DetailedTriodionRowChanged(Me, New DetailedTriodionRowChangeEvent(CType(e.Row,DetailedTriodionRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
