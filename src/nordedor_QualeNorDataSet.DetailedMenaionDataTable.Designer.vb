Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailedMenaionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailedMenaionRow)
        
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
        Public ReadOnly Property _dM_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_AntiphonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Antiphons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_IsozikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Isozikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_Troparion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Troparion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_Troparion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Troparion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_Troparion3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Troparion3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_Kondakion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Kondakion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_Kondakion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Kondakion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_TrisagionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Trisagion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_Liturgy_EpistleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Liturgy_Epistle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_Liturgy_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Liturgy_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_HirmosColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Hirmos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_KinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Kinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_ApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Apolysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_Field1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Field1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_Field2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Field2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _dM_Field3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columndM_Field3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetailedMenaionRow
            Get
                Return CType(Me.Rows(index),DetailedMenaionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedMenaionRowChanging As DetailedMenaionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedMenaionRowChanged As DetailedMenaionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedMenaionRowDeleting As DetailedMenaionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event DetailedMenaionRowDeleted As DetailedMenaionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddDetailedMenaionRow(ByVal row As DetailedMenaionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddDetailedMenaionRow( _
                    ByVal _dM_Index As Integer,  _
                    ByVal _dM_Antiphons As String,  _
                    ByVal _dM_Isozikon As String,  _
                    ByVal _dM_Troparion1 As String,  _
                    ByVal _dM_Troparion2 As String,  _
                    ByVal _dM_Troparion3 As String,  _
                    ByVal _dM_Kondakion1 As String,  _
                    ByVal _dM_Kondakion2 As String,  _
                    ByVal _dM_Trisagion As String,  _
                    ByVal _dM_Liturgy_Epistle As String,  _
                    ByVal _dM_Liturgy_Gospel As String,  _
                    ByVal _dM_Hirmos As String,  _
                    ByVal _dM_Kinonikon As String,  _
                    ByVal _dM_Apolysis As String,  _
                    ByVal _dM_Field1 As String,  _
                    ByVal _dM_Field2 As String,  _
                    ByVal _dM_Field3 As String) As DetailedMenaionRow
            Dim rowDetailedMenaionRow As DetailedMenaionRow = CType(Me.NewRow,DetailedMenaionRow)
            Dim columnValuesArray() As Object = New Object() {_dM_Index, _dM_Antiphons, _dM_Isozikon, _dM_Troparion1, _dM_Troparion2, _dM_Troparion3, _dM_Kondakion1, _dM_Kondakion2, _dM_Trisagion, _dM_Liturgy_Epistle, _dM_Liturgy_Gospel, _dM_Hirmos, _dM_Kinonikon, _dM_Apolysis, _dM_Field1, _dM_Field2, _dM_Field3}
            rowDetailedMenaionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetailedMenaionRow)
            Return rowDetailedMenaionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_dM_Index(ByVal _dM_Index As Integer) As DetailedMenaionRow
            Return CType(Me.Rows.Find(New Object() {_dM_Index}),DetailedMenaionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetailedMenaionDataTable = CType(MyBase.Clone,DetailedMenaionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetailedMenaionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columndM_Index = MyBase.Columns("dM-Index")
            Me._columndM_Antiphons = MyBase.Columns("dM-Antiphons")
            Me._columndM_Isozikon = MyBase.Columns("dM-Isozikon")
            Me._columndM_Troparion1 = MyBase.Columns("dM-Troparion1")
            Me._columndM_Troparion2 = MyBase.Columns("dM-Troparion2")
            Me._columndM_Troparion3 = MyBase.Columns("dM-Troparion3")
            Me._columndM_Kondakion1 = MyBase.Columns("dM-Kondakion1")
            Me._columndM_Kondakion2 = MyBase.Columns("dM-Kondakion2")
            Me._columndM_Trisagion = MyBase.Columns("dM-Trisagion")
            Me._columndM_Liturgy_Epistle = MyBase.Columns("dM-Liturgy Epistle")
            Me._columndM_Liturgy_Gospel = MyBase.Columns("dM-Liturgy Gospel")
            Me._columndM_Hirmos = MyBase.Columns("dM-Hirmos")
            Me._columndM_Kinonikon = MyBase.Columns("dM-Kinonikon")
            Me._columndM_Apolysis = MyBase.Columns("dM-Apolysis")
            Me._columndM_Field1 = MyBase.Columns("dM-Field1")
            Me._columndM_Field2 = MyBase.Columns("dM-Field2")
            Me._columndM_Field3 = MyBase.Columns("dM-Field3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columndM_Index = New Global.System.Data.DataColumn("dM-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Index")
            Me._columndM_Index.ExtendedProperties.Add("Generator_UserColumnName", "dM-Index")
            MyBase.Columns.Add(Me._columndM_Index)
            Me._columndM_Antiphons = New Global.System.Data.DataColumn("dM-Antiphons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Antiphons.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Antiphons")
            Me._columndM_Antiphons.ExtendedProperties.Add("Generator_UserColumnName", "dM-Antiphons")
            MyBase.Columns.Add(Me._columndM_Antiphons)
            Me._columndM_Isozikon = New Global.System.Data.DataColumn("dM-Isozikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Isozikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Isozikon")
            Me._columndM_Isozikon.ExtendedProperties.Add("Generator_UserColumnName", "dM-Isozikon")
            MyBase.Columns.Add(Me._columndM_Isozikon)
            Me._columndM_Troparion1 = New Global.System.Data.DataColumn("dM-Troparion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Troparion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Troparion1")
            Me._columndM_Troparion1.ExtendedProperties.Add("Generator_UserColumnName", "dM-Troparion1")
            MyBase.Columns.Add(Me._columndM_Troparion1)
            Me._columndM_Troparion2 = New Global.System.Data.DataColumn("dM-Troparion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Troparion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Troparion2")
            Me._columndM_Troparion2.ExtendedProperties.Add("Generator_UserColumnName", "dM-Troparion2")
            MyBase.Columns.Add(Me._columndM_Troparion2)
            Me._columndM_Troparion3 = New Global.System.Data.DataColumn("dM-Troparion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Troparion3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Troparion3")
            Me._columndM_Troparion3.ExtendedProperties.Add("Generator_UserColumnName", "dM-Troparion3")
            MyBase.Columns.Add(Me._columndM_Troparion3)
            Me._columndM_Kondakion1 = New Global.System.Data.DataColumn("dM-Kondakion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Kondakion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Kondakion1")
            Me._columndM_Kondakion1.ExtendedProperties.Add("Generator_UserColumnName", "dM-Kondakion1")
            MyBase.Columns.Add(Me._columndM_Kondakion1)
            Me._columndM_Kondakion2 = New Global.System.Data.DataColumn("dM-Kondakion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Kondakion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Kondakion2")
            Me._columndM_Kondakion2.ExtendedProperties.Add("Generator_UserColumnName", "dM-Kondakion2")
            MyBase.Columns.Add(Me._columndM_Kondakion2)
            Me._columndM_Trisagion = New Global.System.Data.DataColumn("dM-Trisagion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Trisagion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Trisagion")
            Me._columndM_Trisagion.ExtendedProperties.Add("Generator_UserColumnName", "dM-Trisagion")
            MyBase.Columns.Add(Me._columndM_Trisagion)
            Me._columndM_Liturgy_Epistle = New Global.System.Data.DataColumn("dM-Liturgy Epistle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Liturgy_Epistle.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Liturgy_Epistle")
            Me._columndM_Liturgy_Epistle.ExtendedProperties.Add("Generator_UserColumnName", "dM-Liturgy Epistle")
            MyBase.Columns.Add(Me._columndM_Liturgy_Epistle)
            Me._columndM_Liturgy_Gospel = New Global.System.Data.DataColumn("dM-Liturgy Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Liturgy_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Liturgy_Gospel")
            Me._columndM_Liturgy_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "dM-Liturgy Gospel")
            MyBase.Columns.Add(Me._columndM_Liturgy_Gospel)
            Me._columndM_Hirmos = New Global.System.Data.DataColumn("dM-Hirmos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Hirmos.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Hirmos")
            Me._columndM_Hirmos.ExtendedProperties.Add("Generator_UserColumnName", "dM-Hirmos")
            MyBase.Columns.Add(Me._columndM_Hirmos)
            Me._columndM_Kinonikon = New Global.System.Data.DataColumn("dM-Kinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Kinonikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Kinonikon")
            Me._columndM_Kinonikon.ExtendedProperties.Add("Generator_UserColumnName", "dM-Kinonikon")
            MyBase.Columns.Add(Me._columndM_Kinonikon)
            Me._columndM_Apolysis = New Global.System.Data.DataColumn("dM-Apolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Apolysis.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Apolysis")
            Me._columndM_Apolysis.ExtendedProperties.Add("Generator_UserColumnName", "dM-Apolysis")
            MyBase.Columns.Add(Me._columndM_Apolysis)
            Me._columndM_Field1 = New Global.System.Data.DataColumn("dM-Field1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Field1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Field1")
            Me._columndM_Field1.ExtendedProperties.Add("Generator_UserColumnName", "dM-Field1")
            MyBase.Columns.Add(Me._columndM_Field1)
            Me._columndM_Field2 = New Global.System.Data.DataColumn("dM-Field2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Field2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Field2")
            Me._columndM_Field2.ExtendedProperties.Add("Generator_UserColumnName", "dM-Field2")
            MyBase.Columns.Add(Me._columndM_Field2)
            Me._columndM_Field3 = New Global.System.Data.DataColumn("dM-Field3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndM_Field3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndM_Field3")
            Me._columndM_Field3.ExtendedProperties.Add("Generator_UserColumnName", "dM-Field3")
            MyBase.Columns.Add(Me._columndM_Field3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columndM_Index}, true))
            Me._columndM_Index.AllowDBNull = false
            Me._columndM_Index.Unique = true
            Me._columndM_Antiphons.MaxLength = 2147483647
            Me._columndM_Isozikon.MaxLength = 2147483647
            Me._columndM_Troparion1.MaxLength = 2147483647
            Me._columndM_Troparion2.MaxLength = 2147483647
            Me._columndM_Troparion3.MaxLength = 2147483647
            Me._columndM_Kondakion1.MaxLength = 2147483647
            Me._columndM_Kondakion2.MaxLength = 2147483647
            Me._columndM_Trisagion.MaxLength = 2147483647
            Me._columndM_Liturgy_Epistle.MaxLength = 2147483647
            Me._columndM_Liturgy_Gospel.MaxLength = 2147483647
            Me._columndM_Hirmos.MaxLength = 2147483647
            Me._columndM_Kinonikon.MaxLength = 2147483647
            Me._columndM_Apolysis.MaxLength = 2147483647
            Me._columndM_Field1.MaxLength = 2147483647
            Me._columndM_Field2.MaxLength = 2147483647
            Me._columndM_Field3.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewDetailedMenaionRow() As DetailedMenaionRow
            Return CType(Me.NewRow,DetailedMenaionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetailedMenaionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetailedMenaionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DetailedMenaionRowChanged(Me, New DetailedMenaionRowChangeEvent(CType(e.Row,DetailedMenaionRow), e.Action))
        End Sub
        
    End Class
    
End Class
