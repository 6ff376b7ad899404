Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SpecialSunDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecialSunRow)
        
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As SpecialSunRow
            Get
                Return CType(Me.Rows(index),SpecialSunRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddSpecialSunRow(ByVal row As SpecialSunRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddSpecialSunRow(ByVal _SSUN_Index As Integer, ByVal _SSUN_Reference As Integer, ByVal _SSUN_Feast As String, ByVal _SSUN_Class As Byte, ByVal _SSUN_Orthros_Gospel As String, ByVal _SSUN_Liturgy_Type As Byte, ByVal _SSUN_Antiphons As String, ByVal _SSUN_Isozikon As String, ByVal _SSUN_Troparion1 As String, ByVal _SSUN_Troparion2 As String, ByVal _SSUN_Troparion3 As String, ByVal _SSUN_Kondakion1 As String, ByVal _SSUN_Kondakion2 As String, ByVal _SSUN_Trisagion As Byte, ByVal _SSUN_Liturgy_Epistle As String, ByVal _SSUN_Liturgy_Gospel As String, ByVal _SSUN_Hirmos As Byte, ByVal _SSUN_Kinonikon As String, ByVal _SSUN_Post_Communion As String, ByVal _SSUN_Apolysis As String, ByVal _SSUN_Special_Blessings As Byte) As SpecialSunRow
            Dim rowSpecialSunRow As SpecialSunRow = CType(Me.NewRow,SpecialSunRow)
            Dim columnValuesArray() As Object = New Object() {_SSUN_Index, _SSUN_Reference, _SSUN_Feast, _SSUN_Class, _SSUN_Orthros_Gospel, _SSUN_Liturgy_Type, _SSUN_Antiphons, _SSUN_Isozikon, _SSUN_Troparion1, _SSUN_Troparion2, _SSUN_Troparion3, _SSUN_Kondakion1, _SSUN_Kondakion2, _SSUN_Trisagion, _SSUN_Liturgy_Epistle, _SSUN_Liturgy_Gospel, _SSUN_Hirmos, _SSUN_Kinonikon, _SSUN_Post_Communion, _SSUN_Apolysis, _SSUN_Special_Blessings}
            rowSpecialSunRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSpecialSunRow)
            Return rowSpecialSunRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_SSUN_Index(ByVal _SSUN_Index As Integer) As SpecialSunRow
            Return CType(Me.Rows.Find(New Object() {_SSUN_Index}),SpecialSunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SpecialSunDataTable = CType(MyBase.Clone,SpecialSunDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SpecialSunDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnSSUN_Index = MyBase.Columns("SSUN-Index")
            Me._columnSSUN_Reference = MyBase.Columns("SSUN-Reference")
            Me._columnSSUN_Feast = MyBase.Columns("SSUN-Feast")
            Me._columnSSUN_Class = MyBase.Columns("SSUN-Class")
            Me._columnSSUN_Orthros_Gospel = MyBase.Columns("SSUN-Orthros Gospel")
            Me._columnSSUN_Liturgy_Type = MyBase.Columns("SSUN-Liturgy Type")
            Me._columnSSUN_Antiphons = MyBase.Columns("SSUN-Antiphons")
            Me._columnSSUN_Isozikon = MyBase.Columns("SSUN-Isozikon")
            Me._columnSSUN_Troparion1 = MyBase.Columns("SSUN-Troparion1")
            Me._columnSSUN_Troparion2 = MyBase.Columns("SSUN-Troparion2")
            Me._columnSSUN_Troparion3 = MyBase.Columns("SSUN-Troparion3")
            Me._columnSSUN_Kondakion1 = MyBase.Columns("SSUN-Kondakion1")
            Me._columnSSUN_Kondakion2 = MyBase.Columns("SSUN-Kondakion2")
            Me._columnSSUN_Trisagion = MyBase.Columns("SSUN-Trisagion")
            Me._columnSSUN_Liturgy_Epistle = MyBase.Columns("SSUN-Liturgy Epistle")
            Me._columnSSUN_Liturgy_Gospel = MyBase.Columns("SSUN-Liturgy Gospel")
            Me._columnSSUN_Hirmos = MyBase.Columns("SSUN-Hirmos")
            Me._columnSSUN_Kinonikon = MyBase.Columns("SSUN-Kinonikon")
            Me._columnSSUN_Post_Communion = MyBase.Columns("SSUN-Post Communion")
            Me._columnSSUN_Apolysis = MyBase.Columns("SSUN-Apolysis")
            Me._columnSSUN_Special_Blessings = MyBase.Columns("SSUN-Special Blessings")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columnSSUN_Index = New Global.System.Data.DataColumn("SSUN-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Index")
            Me._columnSSUN_Index.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Index")
            MyBase.Columns.Add(Me._columnSSUN_Index)
            Me._columnSSUN_Reference = New Global.System.Data.DataColumn("SSUN-Reference", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Reference.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Reference")
            Me._columnSSUN_Reference.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Reference")
            MyBase.Columns.Add(Me._columnSSUN_Reference)
            Me._columnSSUN_Feast = New Global.System.Data.DataColumn("SSUN-Feast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Feast.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Feast")
            Me._columnSSUN_Feast.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Feast")
            MyBase.Columns.Add(Me._columnSSUN_Feast)
            Me._columnSSUN_Class = New Global.System.Data.DataColumn("SSUN-Class", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Class.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Class")
            Me._columnSSUN_Class.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Class")
            MyBase.Columns.Add(Me._columnSSUN_Class)
            Me._columnSSUN_Orthros_Gospel = New Global.System.Data.DataColumn("SSUN-Orthros Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Orthros_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Orthros_Gospel")
            Me._columnSSUN_Orthros_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Orthros Gospel")
            MyBase.Columns.Add(Me._columnSSUN_Orthros_Gospel)
            Me._columnSSUN_Liturgy_Type = New Global.System.Data.DataColumn("SSUN-Liturgy Type", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Liturgy_Type.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Liturgy_Type")
            Me._columnSSUN_Liturgy_Type.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Liturgy Type")
            MyBase.Columns.Add(Me._columnSSUN_Liturgy_Type)
            Me._columnSSUN_Antiphons = New Global.System.Data.DataColumn("SSUN-Antiphons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Antiphons.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Antiphons")
            Me._columnSSUN_Antiphons.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Antiphons")
            MyBase.Columns.Add(Me._columnSSUN_Antiphons)
            Me._columnSSUN_Isozikon = New Global.System.Data.DataColumn("SSUN-Isozikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Isozikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Isozikon")
            Me._columnSSUN_Isozikon.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Isozikon")
            MyBase.Columns.Add(Me._columnSSUN_Isozikon)
            Me._columnSSUN_Troparion1 = New Global.System.Data.DataColumn("SSUN-Troparion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Troparion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Troparion1")
            Me._columnSSUN_Troparion1.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Troparion1")
            MyBase.Columns.Add(Me._columnSSUN_Troparion1)
            Me._columnSSUN_Troparion2 = New Global.System.Data.DataColumn("SSUN-Troparion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Troparion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Troparion2")
            Me._columnSSUN_Troparion2.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Troparion2")
            MyBase.Columns.Add(Me._columnSSUN_Troparion2)
            Me._columnSSUN_Troparion3 = New Global.System.Data.DataColumn("SSUN-Troparion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Troparion3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Troparion3")
            Me._columnSSUN_Troparion3.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Troparion3")
            MyBase.Columns.Add(Me._columnSSUN_Troparion3)
            Me._columnSSUN_Kondakion1 = New Global.System.Data.DataColumn("SSUN-Kondakion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Kondakion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Kondakion1")
            Me._columnSSUN_Kondakion1.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Kondakion1")
            MyBase.Columns.Add(Me._columnSSUN_Kondakion1)
            Me._columnSSUN_Kondakion2 = New Global.System.Data.DataColumn("SSUN-Kondakion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Kondakion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Kondakion2")
            Me._columnSSUN_Kondakion2.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Kondakion2")
            MyBase.Columns.Add(Me._columnSSUN_Kondakion2)
            Me._columnSSUN_Trisagion = New Global.System.Data.DataColumn("SSUN-Trisagion", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Trisagion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Trisagion")
            Me._columnSSUN_Trisagion.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Trisagion")
            MyBase.Columns.Add(Me._columnSSUN_Trisagion)
            Me._columnSSUN_Liturgy_Epistle = New Global.System.Data.DataColumn("SSUN-Liturgy Epistle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Liturgy_Epistle.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Liturgy_Epistle")
            Me._columnSSUN_Liturgy_Epistle.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Liturgy Epistle")
            MyBase.Columns.Add(Me._columnSSUN_Liturgy_Epistle)
            Me._columnSSUN_Liturgy_Gospel = New Global.System.Data.DataColumn("SSUN-Liturgy Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Liturgy_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Liturgy_Gospel")
            Me._columnSSUN_Liturgy_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Liturgy Gospel")
            MyBase.Columns.Add(Me._columnSSUN_Liturgy_Gospel)
            Me._columnSSUN_Hirmos = New Global.System.Data.DataColumn("SSUN-Hirmos", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Hirmos.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Hirmos")
            Me._columnSSUN_Hirmos.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Hirmos")
            MyBase.Columns.Add(Me._columnSSUN_Hirmos)
            Me._columnSSUN_Kinonikon = New Global.System.Data.DataColumn("SSUN-Kinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Kinonikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Kinonikon")
            Me._columnSSUN_Kinonikon.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Kinonikon")
            MyBase.Columns.Add(Me._columnSSUN_Kinonikon)
            Me._columnSSUN_Post_Communion = New Global.System.Data.DataColumn("SSUN-Post Communion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Post_Communion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Post_Communion")
            Me._columnSSUN_Post_Communion.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Post Communion")
            MyBase.Columns.Add(Me._columnSSUN_Post_Communion)
            Me._columnSSUN_Apolysis = New Global.System.Data.DataColumn("SSUN-Apolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Apolysis.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Apolysis")
            Me._columnSSUN_Apolysis.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Apolysis")
            MyBase.Columns.Add(Me._columnSSUN_Apolysis)
            Me._columnSSUN_Special_Blessings = New Global.System.Data.DataColumn("SSUN-Special Blessings", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSSUN_Special_Blessings.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSSUN_Special_Blessings")
            Me._columnSSUN_Special_Blessings.ExtendedProperties.Add("Generator_UserColumnName", "SSUN-Special Blessings")
            MyBase.Columns.Add(Me._columnSSUN_Special_Blessings)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnSSUN_Index}, true))
            Me._columnSSUN_Index.AllowDBNull = false
            Me._columnSSUN_Index.Unique = true
            Me._columnSSUN_Feast.MaxLength = 400
            Me._columnSSUN_Orthros_Gospel.MaxLength = 150
            Me._columnSSUN_Antiphons.MaxLength = 150
            Me._columnSSUN_Isozikon.MaxLength = 150
            Me._columnSSUN_Troparion1.MaxLength = 150
            Me._columnSSUN_Troparion2.MaxLength = 150
            Me._columnSSUN_Troparion3.MaxLength = 150
            Me._columnSSUN_Kondakion1.MaxLength = 150
            Me._columnSSUN_Kondakion2.MaxLength = 150
            Me._columnSSUN_Liturgy_Epistle.MaxLength = 150
            Me._columnSSUN_Liturgy_Gospel.MaxLength = 150
            Me._columnSSUN_Kinonikon.MaxLength = 150
            Me._columnSSUN_Post_Communion.MaxLength = 150
            Me._columnSSUN_Apolysis.MaxLength = 700
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewSpecialSunRow() As SpecialSunRow
            Return CType(Me.NewRow,SpecialSunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecialSunRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SpecialSunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SpecialSunRowChanged(Me, New SpecialSunRowChangeEvent(CType(e.Row,SpecialSunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SpecialSunRowChanging(Me, New SpecialSunRowChangeEvent(CType(e.Row,SpecialSunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SpecialSunRowDeleted(Me, New SpecialSunRowChangeEvent(CType(e.Row,SpecialSunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SpecialSunRowDeleting(Me, New SpecialSunRowChangeEvent(CType(e.Row,SpecialSunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveSpecialSunRow(ByVal row As SpecialSunRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
