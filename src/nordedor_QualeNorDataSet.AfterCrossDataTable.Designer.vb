Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAfterCross = CType(MyBase.Tables("AfterCross"),AfterCrossDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAfterCross) Is Nothing) Then
                Me.tableAfterCross.InitVars
            End If
        End If
        Me.tableCalculatedTable = CType(MyBase.Tables("CalculatedTable"),CalculatedTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCalculatedTable) Is Nothing) Then
                Me.tableCalculatedTable.InitVars
            End If
        End If
        Me.tableCheckerBoard = CType(MyBase.Tables("CheckerBoard"),CheckerBoardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckerBoard) Is Nothing) Then
                Me.tableCheckerBoard.InitVars
            End If
        End If
        Me.tableDaily = CType(MyBase.Tables("Daily"),DailyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaily) Is Nothing) Then
                Me.tableDaily.InitVars
            End If
        End If
        Me.tableDetailedDaily = CType(MyBase.Tables("DetailedDaily"),DetailedDailyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailedDaily) Is Nothing) Then
                Me.tableDetailedDaily.InitVars
            End If
        End If
        Me.tableDetailedMenaion = CType(MyBase.Tables("DetailedMenaion"),DetailedMenaionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailedMenaion) Is Nothing) Then
                Me.tableDetailedMenaion.InitVars
            End If
        End If
        Me.tableDetailedSSat = CType(MyBase.Tables("DetailedSSat"),DetailedSSatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailedSSat) Is Nothing) Then
                Me.tableDetailedSSat.InitVars
            End If
        End If
        Me.tableDetailedSSun = CType(MyBase.Tables("DetailedSSun"),DetailedSSunDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailedSSun) Is Nothing) Then
                Me.tableDetailedSSun.InitVars
            End If
        End If
        Me.tableDetailedTriodion = CType(MyBase.Tables("DetailedTriodion"),DetailedTriodionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailedTriodion) Is Nothing) Then
                Me.tableDetailedTriodion.InitVars
            End If
        End If
        Me.tableEothena = CType(MyBase.Tables("Eothena"),EothenaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEothena) Is Nothing) Then
                Me.tableEothena.InitVars
            End If
        End If
        Me.tableLOGUsers = CType(MyBase.Tables("LOGUsers"),LOGUsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLOGUsers) Is Nothing) Then
                Me.tableLOGUsers.InitVars
            End If
        End If
        Me.tableMenaion = CType(MyBase.Tables("Menaion"),MenaionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMenaion) Is Nothing) Then
                Me.tableMenaion.InitVars
            End If
        End If
        Me.tablemvReadings = CType(MyBase.Tables("mvReadings"),mvReadingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemvReadings) Is Nothing) Then
                Me.tablemvReadings.InitVars
            End If
        End If
        Me.tableOCTOECHOS = CType(MyBase.Tables("OCTOECHOS"),OCTOECHOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOCTOECHOS) Is Nothing) Then
                Me.tableOCTOECHOS.InitVars
            End If
        End If
        Me.tableSimilarCodeTank = CType(MyBase.Tables("SimilarCodeTank"),SimilarCodeTankDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSimilarCodeTank) Is Nothing) Then
                Me.tableSimilarCodeTank.InitVars
            End If
        End If
        Me.tableSpecialSaturday = CType(MyBase.Tables("SpecialSaturday"),SpecialSaturdayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSpecialSaturday) Is Nothing) Then
                Me.tableSpecialSaturday.InitVars
            End If
        End If
        Me.tableSpecialSun = CType(MyBase.Tables("SpecialSun"),SpecialSunDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSpecialSun) Is Nothing) Then
                Me.tableSpecialSun.InitVars
            End If
        End If
        Me.tableSSnReadings = CType(MyBase.Tables("SSnReadings"),SSnReadingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSSnReadings) Is Nothing) Then
                Me.tableSSnReadings.InitVars
            End If
        End If
        Me.tableSStReadings = CType(MyBase.Tables("SStReadings"),SStReadingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSStReadings) Is Nothing) Then
                Me.tableSStReadings.InitVars
            End If
        End If
        Me.tableTriodion = CType(MyBase.Tables("Triodion"),TriodionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTriodion) Is Nothing) Then
                Me.tableTriodion.InitVars
            End If
        End If
        Me.tableTRISAGIONtext = CType(MyBase.Tables("TRISAGIONtext"),TRISAGIONtextDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRISAGIONtext) Is Nothing) Then
                Me.tableTRISAGIONtext.InitVars
            End If
        End If
        Me.tabletvReadings = CType(MyBase.Tables("tvReadings"),tvReadingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletvReadings) Is Nothing) Then
                Me.tabletvReadings.InitVars
            End If
        End If
        Me.tableWorkMenaion = CType(MyBase.Tables("WorkMenaion"),WorkMenaionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWorkMenaion) Is Nothing) Then
                Me.tableWorkMenaion.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "nordedor_QualeNorDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/nordedor_QualeNorDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAfterCross = New AfterCrossDataTable()
        MyBase.Tables.Add(Me.tableAfterCross)
        Me.tableCalculatedTable = New CalculatedTableDataTable()
        MyBase.Tables.Add(Me.tableCalculatedTable)
        Me.tableCheckerBoard = New CheckerBoardDataTable()
        MyBase.Tables.Add(Me.tableCheckerBoard)
        Me.tableDaily = New DailyDataTable()
        MyBase.Tables.Add(Me.tableDaily)
        Me.tableDetailedDaily = New DetailedDailyDataTable()
        MyBase.Tables.Add(Me.tableDetailedDaily)
        Me.tableDetailedMenaion = New DetailedMenaionDataTable()
        MyBase.Tables.Add(Me.tableDetailedMenaion)
        Me.tableDetailedSSat = New DetailedSSatDataTable()
        MyBase.Tables.Add(Me.tableDetailedSSat)
        Me.tableDetailedSSun = New DetailedSSunDataTable()
        MyBase.Tables.Add(Me.tableDetailedSSun)
        Me.tableDetailedTriodion = New DetailedTriodionDataTable()
        MyBase.Tables.Add(Me.tableDetailedTriodion)
        Me.tableEothena = New EothenaDataTable()
        MyBase.Tables.Add(Me.tableEothena)
        Me.tableLOGUsers = New LOGUsersDataTable()
        MyBase.Tables.Add(Me.tableLOGUsers)
        Me.tableMenaion = New MenaionDataTable()
        MyBase.Tables.Add(Me.tableMenaion)
        Me.tablemvReadings = New mvReadingsDataTable()
        MyBase.Tables.Add(Me.tablemvReadings)
        Me.tableOCTOECHOS = New OCTOECHOSDataTable()
        MyBase.Tables.Add(Me.tableOCTOECHOS)
        Me.tableSimilarCodeTank = New SimilarCodeTankDataTable()
        MyBase.Tables.Add(Me.tableSimilarCodeTank)
        Me.tableSpecialSaturday = New SpecialSaturdayDataTable()
        MyBase.Tables.Add(Me.tableSpecialSaturday)
        Me.tableSpecialSun = New SpecialSunDataTable()
        MyBase.Tables.Add(Me.tableSpecialSun)
        Me.tableSSnReadings = New SSnReadingsDataTable()
        MyBase.Tables.Add(Me.tableSSnReadings)
        Me.tableSStReadings = New SStReadingsDataTable()
        MyBase.Tables.Add(Me.tableSStReadings)
        Me.tableTriodion = New TriodionDataTable()
        MyBase.Tables.Add(Me.tableTriodion)
        Me.tableTRISAGIONtext = New TRISAGIONtextDataTable()
        MyBase.Tables.Add(Me.tableTRISAGIONtext)
        Me.tabletvReadings = New tvReadingsDataTable()
        MyBase.Tables.Add(Me.tabletvReadings)
        Me.tableWorkMenaion = New WorkMenaionDataTable()
        MyBase.Tables.Add(Me.tableWorkMenaion)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeAfterCross() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeCalculatedTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeCheckerBoard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeDaily() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeDetailedDaily() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeDetailedMenaion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeDetailedSSat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeDetailedSSun() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeDetailedTriodion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeEothena() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeLOGUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeMenaion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializemvReadings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeOCTOECHOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeSimilarCodeTank() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeSpecialSaturday() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeSpecialSun() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeSSnReadings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeSStReadings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeTriodion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeTRISAGIONtext() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializetvReadings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeWorkMenaion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As nordedor_QualeNorDataSet = New nordedor_QualeNorDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AfterCrossDataTable
        Inherits Global.System.Data.TypedTableBase(Of AfterCrossRow)
        
        Private _columnAC_Index As Global.System.Data.DataColumn
        
        Private _columnAC_Reference As Global.System.Data.DataColumn
        
        Private _columnAC_Feast As Global.System.Data.DataColumn
        
        Private _columnAC_Class As Global.System.Data.DataColumn
        
        Private _columnAC_Short_Name As Global.System.Data.DataColumn
        
        Private _columnAC_Description As Global.System.Data.DataColumn
        
        Private _columnAC_Liturgy_Gospel As Global.System.Data.DataColumn
        
        Private _columnAC_Gospel_Text As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AfterCross"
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
        Public ReadOnly Property _AC_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAC_Index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _AC_ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAC_Reference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _AC_FeastColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAC_Feast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _AC_ClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAC_Class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _AC_Short_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAC_Short_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _AC_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAC_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _AC_Liturgy_GospelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAC_Liturgy_Gospel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property _AC_Gospel_TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAC_Gospel_Text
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AfterCrossRow
            Get
                Return CType(Me.Rows(index),AfterCrossRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AfterCrossRowChanging As AfterCrossRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AfterCrossRowChanged As AfterCrossRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AfterCrossRowDeleting As AfterCrossRowChangeEventHandler
        
    End Class
    
End Class
