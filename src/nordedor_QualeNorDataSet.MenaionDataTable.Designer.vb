Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MenaionDataTable
        Inherits Global.System.Data.TypedTableBase(Of MenaionRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Reference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_FeastColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Feast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_ClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_Orthros_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Orthros_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_Liturgy_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Liturgy_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_AntiphonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Antiphons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_IsozikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Isozikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_Troparion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Troparion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_Troparion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Troparion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_Troparion3Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Troparion3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_Kondakion1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Kondakion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_Kondakion2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Kondakion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_TrisagionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Trisagion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_Liturgy_EpistleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Liturgy_Epistle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_Liturgy_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Liturgy_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_HirmosColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Hirmos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_KinonikonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Kinonikon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_Post_CommunionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Post_Communion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_ApolysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Apolysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _M_Special_BlessingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnM_Special_Blessings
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MenaionRow
            Get
                Return CType(Me.Rows(index),MenaionRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddMenaionRow(ByVal row As MenaionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddMenaionRow( _
                    ByVal _M_Index As Integer,  _
                    ByVal _M_Reference As Integer,  _
                    ByVal _M_Feast As String,  _
                    ByVal _M_Class As Byte,  _
                    ByVal _M_Orthros_Gospel As String,  _
                    ByVal _M_Liturgy_Type As Byte,  _
                    ByVal _M_Antiphons As String,  _
                    ByVal _M_Isozikon As String,  _
                    ByVal _M_Troparion1 As String,  _
                    ByVal _M_Troparion2 As String,  _
                    ByVal _M_Troparion3 As String,  _
                    ByVal _M_Kondakion1 As String,  _
                    ByVal _M_Kondakion2 As String,  _
                    ByVal _M_Trisagion As String,  _
                    ByVal _M_Liturgy_Epistle As String,  _
                    ByVal _M_Liturgy_Gospel As String,  _
                    ByVal _M_Hirmos As String,  _
                    ByVal _M_Kinonikon As String,  _
                    ByVal _M_Post_Communion As String,  _
                    ByVal _M_Apolysis As String,  _
                    ByVal _M_Special_Blessings As String) As MenaionRow
            Dim rowMenaionRow As MenaionRow = CType(Me.NewRow,MenaionRow)
            Dim columnValuesArray() As Object = New Object() {_M_Index, _M_Reference, _M_Feast, _M_Class, _M_Orthros_Gospel, _M_Liturgy_Type, _M_Antiphons, _M_Isozikon, _M_Troparion1, _M_Troparion2, _M_Troparion3, _M_Kondakion1, _M_Kondakion2, _M_Trisagion, _M_Liturgy_Epistle, _M_Liturgy_Gospel, _M_Hirmos, _M_Kinonikon, _M_Post_Communion, _M_Apolysis, _M_Special_Blessings}
            rowMenaionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMenaionRow)
            Return rowMenaionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBy_M_Index(ByVal _M_Index As Integer) As MenaionRow
            Return CType(Me.Rows.Find(New Object() {_M_Index}),MenaionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MenaionDataTable = CType(MyBase.Clone,MenaionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MenaionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnM_Index = MyBase.Columns("M-Index")
            Me._columnM_Reference = MyBase.Columns("M-Reference")
            Me._columnM_Feast = MyBase.Columns("M-Feast")
            Me._columnM_Class = MyBase.Columns("M-Class")
            Me._columnM_Orthros_Gospel = MyBase.Columns("M-Orthros Gospel")
            Me._columnM_Liturgy_Type = MyBase.Columns("M-Liturgy Type")
            Me._columnM_Antiphons = MyBase.Columns("M-Antiphons")
            Me._columnM_Isozikon = MyBase.Columns("M-Isozikon")
            Me._columnM_Troparion1 = MyBase.Columns("M-Troparion1")
            Me._columnM_Troparion2 = MyBase.Columns("M-Troparion2")
            Me._columnM_Troparion3 = MyBase.Columns("M-Troparion3")
            Me._columnM_Kondakion1 = MyBase.Columns("M-Kondakion1")
            Me._columnM_Kondakion2 = MyBase.Columns("M-Kondakion2")
            Me._columnM_Trisagion = MyBase.Columns("M-Trisagion")
            Me._columnM_Liturgy_Epistle = MyBase.Columns("M-Liturgy Epistle")
            Me._columnM_Liturgy_Gospel = MyBase.Columns("M-Liturgy Gospel")
            Me._columnM_Hirmos = MyBase.Columns("M-Hirmos")
            Me._columnM_Kinonikon = MyBase.Columns("M-Kinonikon")
            Me._columnM_Post_Communion = MyBase.Columns("M-Post Communion")
            Me._columnM_Apolysis = MyBase.Columns("M-Apolysis")
            Me._columnM_Special_Blessings = MyBase.Columns("M-Special Blessings")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me._columnM_Index = New Global.System.Data.DataColumn("M-Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Index.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Index")
            Me._columnM_Index.ExtendedProperties.Add("Generator_UserColumnName", "M-Index")
            MyBase.Columns.Add(Me._columnM_Index)
            Me._columnM_Reference = New Global.System.Data.DataColumn("M-Reference", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Reference.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Reference")
            Me._columnM_Reference.ExtendedProperties.Add("Generator_UserColumnName", "M-Reference")
            MyBase.Columns.Add(Me._columnM_Reference)
            Me._columnM_Feast = New Global.System.Data.DataColumn("M-Feast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Feast.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Feast")
            Me._columnM_Feast.ExtendedProperties.Add("Generator_UserColumnName", "M-Feast")
            MyBase.Columns.Add(Me._columnM_Feast)
            Me._columnM_Class = New Global.System.Data.DataColumn("M-Class", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Class.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Class")
            Me._columnM_Class.ExtendedProperties.Add("Generator_UserColumnName", "M-Class")
            MyBase.Columns.Add(Me._columnM_Class)
            Me._columnM_Orthros_Gospel = New Global.System.Data.DataColumn("M-Orthros Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Orthros_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Orthros_Gospel")
            Me._columnM_Orthros_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "M-Orthros Gospel")
            MyBase.Columns.Add(Me._columnM_Orthros_Gospel)
            Me._columnM_Liturgy_Type = New Global.System.Data.DataColumn("M-Liturgy Type", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Liturgy_Type.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Liturgy_Type")
            Me._columnM_Liturgy_Type.ExtendedProperties.Add("Generator_UserColumnName", "M-Liturgy Type")
            MyBase.Columns.Add(Me._columnM_Liturgy_Type)
            Me._columnM_Antiphons = New Global.System.Data.DataColumn("M-Antiphons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Antiphons.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Antiphons")
            Me._columnM_Antiphons.ExtendedProperties.Add("Generator_UserColumnName", "M-Antiphons")
            MyBase.Columns.Add(Me._columnM_Antiphons)
            Me._columnM_Isozikon = New Global.System.Data.DataColumn("M-Isozikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Isozikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Isozikon")
            Me._columnM_Isozikon.ExtendedProperties.Add("Generator_UserColumnName", "M-Isozikon")
            MyBase.Columns.Add(Me._columnM_Isozikon)
            Me._columnM_Troparion1 = New Global.System.Data.DataColumn("M-Troparion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Troparion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Troparion1")
            Me._columnM_Troparion1.ExtendedProperties.Add("Generator_UserColumnName", "M-Troparion1")
            MyBase.Columns.Add(Me._columnM_Troparion1)
            Me._columnM_Troparion2 = New Global.System.Data.DataColumn("M-Troparion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Troparion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Troparion2")
            Me._columnM_Troparion2.ExtendedProperties.Add("Generator_UserColumnName", "M-Troparion2")
            MyBase.Columns.Add(Me._columnM_Troparion2)
            Me._columnM_Troparion3 = New Global.System.Data.DataColumn("M-Troparion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Troparion3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Troparion3")
            Me._columnM_Troparion3.ExtendedProperties.Add("Generator_UserColumnName", "M-Troparion3")
            MyBase.Columns.Add(Me._columnM_Troparion3)
            Me._columnM_Kondakion1 = New Global.System.Data.DataColumn("M-Kondakion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Kondakion1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Kondakion1")
            Me._columnM_Kondakion1.ExtendedProperties.Add("Generator_UserColumnName", "M-Kondakion1")
            MyBase.Columns.Add(Me._columnM_Kondakion1)
            Me._columnM_Kondakion2 = New Global.System.Data.DataColumn("M-Kondakion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Kondakion2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Kondakion2")
            Me._columnM_Kondakion2.ExtendedProperties.Add("Generator_UserColumnName", "M-Kondakion2")
            MyBase.Columns.Add(Me._columnM_Kondakion2)
            Me._columnM_Trisagion = New Global.System.Data.DataColumn("M-Trisagion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Trisagion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Trisagion")
            Me._columnM_Trisagion.ExtendedProperties.Add("Generator_UserColumnName", "M-Trisagion")
            MyBase.Columns.Add(Me._columnM_Trisagion)
            Me._columnM_Liturgy_Epistle = New Global.System.Data.DataColumn("M-Liturgy Epistle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Liturgy_Epistle.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Liturgy_Epistle")
            Me._columnM_Liturgy_Epistle.ExtendedProperties.Add("Generator_UserColumnName", "M-Liturgy Epistle")
            MyBase.Columns.Add(Me._columnM_Liturgy_Epistle)
            Me._columnM_Liturgy_Gospel = New Global.System.Data.DataColumn("M-Liturgy Gospel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Liturgy_Gospel.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Liturgy_Gospel")
            Me._columnM_Liturgy_Gospel.ExtendedProperties.Add("Generator_UserColumnName", "M-Liturgy Gospel")
            MyBase.Columns.Add(Me._columnM_Liturgy_Gospel)
            Me._columnM_Hirmos = New Global.System.Data.DataColumn("M-Hirmos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Hirmos.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Hirmos")
            Me._columnM_Hirmos.ExtendedProperties.Add("Generator_UserColumnName", "M-Hirmos")
            MyBase.Columns.Add(Me._columnM_Hirmos)
            Me._columnM_Kinonikon = New Global.System.Data.DataColumn("M-Kinonikon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Kinonikon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Kinonikon")
            Me._columnM_Kinonikon.ExtendedProperties.Add("Generator_UserColumnName", "M-Kinonikon")
            MyBase.Columns.Add(Me._columnM_Kinonikon)
            Me._columnM_Post_Communion = New Global.System.Data.DataColumn("M-Post Communion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Post_Communion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Post_Communion")
            Me._columnM_Post_Communion.ExtendedProperties.Add("Generator_UserColumnName", "M-Post Communion")
            MyBase.Columns.Add(Me._columnM_Post_Communion)
            Me._columnM_Apolysis = New Global.System.Data.DataColumn("M-Apolysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Apolysis.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Apolysis")
            Me._columnM_Apolysis.ExtendedProperties.Add("Generator_UserColumnName", "M-Apolysis")
            MyBase.Columns.Add(Me._columnM_Apolysis)
            Me._columnM_Special_Blessings = New Global.System.Data.DataColumn("M-Special Blessings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnM_Special_Blessings.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnM_Special_Blessings")
            Me._columnM_Special_Blessings.ExtendedProperties.Add("Generator_UserColumnName", "M-Special Blessings")
            MyBase.Columns.Add(Me._columnM_Special_Blessings)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnM_Index}, true))
            Me._columnM_Index.AllowDBNull = false
            Me._columnM_Index.Unique = true
            Me._columnM_Feast.MaxLength = 400
            Me._columnM_Orthros_Gospel.MaxLength = 150
            Me._columnM_Antiphons.MaxLength = 150
            Me._columnM_Isozikon.MaxLength = 150
            Me._columnM_Troparion1.MaxLength = 150
            Me._columnM_Troparion2.MaxLength = 150
            Me._columnM_Troparion3.MaxLength = 150
            Me._columnM_Kondakion1.MaxLength = 150
            Me._columnM_Kondakion2.MaxLength = 150
            Me._columnM_Trisagion.MaxLength = 150
            Me._columnM_Liturgy_Epistle.MaxLength = 150
            Me._columnM_Liturgy_Gospel.MaxLength = 150
            Me._columnM_Hirmos.MaxLength = 150
            Me._columnM_Kinonikon.MaxLength = 150
            Me._columnM_Post_Communion.MaxLength = 150
            Me._columnM_Apolysis.MaxLength = 700
            Me._columnM_Special_Blessings.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewMenaionRow() As MenaionRow
            Return CType(Me.NewRow,MenaionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MenaionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MenaionRow)
        End Function
        
    End Class
    
End Class
