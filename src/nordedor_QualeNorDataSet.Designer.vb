Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("nordedor_QualeNorDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAfterCross As AfterCrossDataTable
    
    Private tableCalculatedTable As CalculatedTableDataTable
    
    Private tableCheckerBoard As CheckerBoardDataTable
    
    Private tableDaily As DailyDataTable
    
    Private tableDetailedDaily As DetailedDailyDataTable
    
    Private tableDetailedMenaion As DetailedMenaionDataTable
    
    Private tableDetailedSSat As DetailedSSatDataTable
    
    Private tableDetailedSSun As DetailedSSunDataTable
    
    Private tableDetailedTriodion As DetailedTriodionDataTable
    
    Private tableEothena As EothenaDataTable
    
    Private tableLOGUsers As LOGUsersDataTable
    
    Private tableMenaion As MenaionDataTable
    
    Private tablemvReadings As mvReadingsDataTable
    
    Private tableOCTOECHOS As OCTOECHOSDataTable
    
    Private tableSimilarCodeTank As SimilarCodeTankDataTable
    
    Private tableSpecialSaturday As SpecialSaturdayDataTable
    
    Private tableSpecialSun As SpecialSunDataTable
    
    Private tableSSnReadings As SSnReadingsDataTable
    
    Private tableSStReadings As SStReadingsDataTable
    
    Private tableTriodion As TriodionDataTable
    
    Private tableTRISAGIONtext As TRISAGIONtextDataTable
    
    Private tabletvReadings As tvReadingsDataTable
    
    Private tableWorkMenaion As WorkMenaionDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AfterCross")) Is Nothing) Then
                MyBase.Tables.Add(New AfterCrossDataTable(ds.Tables("AfterCross")))
            End If
            If (Not (ds.Tables("CalculatedTable")) Is Nothing) Then
                MyBase.Tables.Add(New CalculatedTableDataTable(ds.Tables("CalculatedTable")))
            End If
            If (Not (ds.Tables("CheckerBoard")) Is Nothing) Then
                MyBase.Tables.Add(New CheckerBoardDataTable(ds.Tables("CheckerBoard")))
            End If
            If (Not (ds.Tables("Daily")) Is Nothing) Then
                MyBase.Tables.Add(New DailyDataTable(ds.Tables("Daily")))
            End If
            If (Not (ds.Tables("DetailedDaily")) Is Nothing) Then
                MyBase.Tables.Add(New DetailedDailyDataTable(ds.Tables("DetailedDaily")))
            End If
            If (Not (ds.Tables("DetailedMenaion")) Is Nothing) Then
                MyBase.Tables.Add(New DetailedMenaionDataTable(ds.Tables("DetailedMenaion")))
            End If
            If (Not (ds.Tables("DetailedSSat")) Is Nothing) Then
                MyBase.Tables.Add(New DetailedSSatDataTable(ds.Tables("DetailedSSat")))
            End If
            If (Not (ds.Tables("DetailedSSun")) Is Nothing) Then
                MyBase.Tables.Add(New DetailedSSunDataTable(ds.Tables("DetailedSSun")))
            End If
            If (Not (ds.Tables("DetailedTriodion")) Is Nothing) Then
                MyBase.Tables.Add(New DetailedTriodionDataTable(ds.Tables("DetailedTriodion")))
            End If
            If (Not (ds.Tables("Eothena")) Is Nothing) Then
                MyBase.Tables.Add(New EothenaDataTable(ds.Tables("Eothena")))
            End If
            If (Not (ds.Tables("LOGUsers")) Is Nothing) Then
                MyBase.Tables.Add(New LOGUsersDataTable(ds.Tables("LOGUsers")))
            End If
            If (Not (ds.Tables("Menaion")) Is Nothing) Then
                MyBase.Tables.Add(New MenaionDataTable(ds.Tables("Menaion")))
            End If
            If (Not (ds.Tables("mvReadings")) Is Nothing) Then
                MyBase.Tables.Add(New mvReadingsDataTable(ds.Tables("mvReadings")))
            End If
            If (Not (ds.Tables("OCTOECHOS")) Is Nothing) Then
                MyBase.Tables.Add(New OCTOECHOSDataTable(ds.Tables("OCTOECHOS")))
            End If
            If (Not (ds.Tables("SimilarCodeTank")) Is Nothing) Then
                MyBase.Tables.Add(New SimilarCodeTankDataTable(ds.Tables("SimilarCodeTank")))
            End If
            If (Not (ds.Tables("SpecialSaturday")) Is Nothing) Then
                MyBase.Tables.Add(New SpecialSaturdayDataTable(ds.Tables("SpecialSaturday")))
            End If
            If (Not (ds.Tables("SpecialSun")) Is Nothing) Then
                MyBase.Tables.Add(New SpecialSunDataTable(ds.Tables("SpecialSun")))
            End If
            If (Not (ds.Tables("SSnReadings")) Is Nothing) Then
                MyBase.Tables.Add(New SSnReadingsDataTable(ds.Tables("SSnReadings")))
            End If
            If (Not (ds.Tables("SStReadings")) Is Nothing) Then
                MyBase.Tables.Add(New SStReadingsDataTable(ds.Tables("SStReadings")))
            End If
            If (Not (ds.Tables("Triodion")) Is Nothing) Then
                MyBase.Tables.Add(New TriodionDataTable(ds.Tables("Triodion")))
            End If
            If (Not (ds.Tables("TRISAGIONtext")) Is Nothing) Then
                MyBase.Tables.Add(New TRISAGIONtextDataTable(ds.Tables("TRISAGIONtext")))
            End If
            If (Not (ds.Tables("tvReadings")) Is Nothing) Then
                MyBase.Tables.Add(New tvReadingsDataTable(ds.Tables("tvReadings")))
            End If
            If (Not (ds.Tables("WorkMenaion")) Is Nothing) Then
                MyBase.Tables.Add(New WorkMenaionDataTable(ds.Tables("WorkMenaion")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AfterCross() As AfterCrossDataTable
        Get
            Return Me.tableAfterCross
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CalculatedTable() As CalculatedTableDataTable
        Get
            Return Me.tableCalculatedTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CheckerBoard() As CheckerBoardDataTable
        Get
            Return Me.tableCheckerBoard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Daily() As DailyDataTable
        Get
            Return Me.tableDaily
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetailedDaily() As DetailedDailyDataTable
        Get
            Return Me.tableDetailedDaily
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetailedMenaion() As DetailedMenaionDataTable
        Get
            Return Me.tableDetailedMenaion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetailedSSat() As DetailedSSatDataTable
        Get
            Return Me.tableDetailedSSat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetailedSSun() As DetailedSSunDataTable
        Get
            Return Me.tableDetailedSSun
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetailedTriodion() As DetailedTriodionDataTable
        Get
            Return Me.tableDetailedTriodion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Eothena() As EothenaDataTable
        Get
            Return Me.tableEothena
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LOGUsers() As LOGUsersDataTable
        Get
            Return Me.tableLOGUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Menaion() As MenaionDataTable
        Get
            Return Me.tableMenaion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mvReadings() As mvReadingsDataTable
        Get
            Return Me.tablemvReadings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OCTOECHOS() As OCTOECHOSDataTable
        Get
            Return Me.tableOCTOECHOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SimilarCodeTank() As SimilarCodeTankDataTable
        Get
            Return Me.tableSimilarCodeTank
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SpecialSaturday() As SpecialSaturdayDataTable
        Get
            Return Me.tableSpecialSaturday
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SpecialSun() As SpecialSunDataTable
        Get
            Return Me.tableSpecialSun
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SSnReadings() As SSnReadingsDataTable
        Get
            Return Me.tableSSnReadings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SStReadings() As SStReadingsDataTable
        Get
            Return Me.tableSStReadings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Triodion() As TriodionDataTable
        Get
            Return Me.tableTriodion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRISAGIONtext() As TRISAGIONtextDataTable
        Get
            Return Me.tableTRISAGIONtext
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tvReadings() As tvReadingsDataTable
        Get
            Return Me.tabletvReadings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WorkMenaion() As WorkMenaionDataTable
        Get
            Return Me.tableWorkMenaion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As nordedor_QualeNorDataSet = CType(MyBase.Clone,nordedor_QualeNorDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AfterCross")) Is Nothing) Then
                MyBase.Tables.Add(New AfterCrossDataTable(ds.Tables("AfterCross")))
            End If
            If (Not (ds.Tables("CalculatedTable")) Is Nothing) Then
                MyBase.Tables.Add(New CalculatedTableDataTable(ds.Tables("CalculatedTable")))
            End If
            If (Not (ds.Tables("CheckerBoard")) Is Nothing) Then
                MyBase.Tables.Add(New CheckerBoardDataTable(ds.Tables("CheckerBoard")))
            End If
            If (Not (ds.Tables("Daily")) Is Nothing) Then
                MyBase.Tables.Add(New DailyDataTable(ds.Tables("Daily")))
            End If
            If (Not (ds.Tables("DetailedDaily")) Is Nothing) Then
                MyBase.Tables.Add(New DetailedDailyDataTable(ds.Tables("DetailedDaily")))
            End If
            If (Not (ds.Tables("DetailedMenaion")) Is Nothing) Then
                MyBase.Tables.Add(New DetailedMenaionDataTable(ds.Tables("DetailedMenaion")))
            End If
            If (Not (ds.Tables("DetailedSSat")) Is Nothing) Then
                MyBase.Tables.Add(New DetailedSSatDataTable(ds.Tables("DetailedSSat")))
            End If
            If (Not (ds.Tables("DetailedSSun")) Is Nothing) Then
                MyBase.Tables.Add(New DetailedSSunDataTable(ds.Tables("DetailedSSun")))
            End If
            If (Not (ds.Tables("DetailedTriodion")) Is Nothing) Then
                MyBase.Tables.Add(New DetailedTriodionDataTable(ds.Tables("DetailedTriodion")))
            End If
            If (Not (ds.Tables("Eothena")) Is Nothing) Then
                MyBase.Tables.Add(New EothenaDataTable(ds.Tables("Eothena")))
            End If
            If (Not (ds.Tables("LOGUsers")) Is Nothing) Then
                MyBase.Tables.Add(New LOGUsersDataTable(ds.Tables("LOGUsers")))
            End If
            If (Not (ds.Tables("Menaion")) Is Nothing) Then
                MyBase.Tables.Add(New MenaionDataTable(ds.Tables("Menaion")))
            End If
            If (Not (ds.Tables("mvReadings")) Is Nothing) Then
                MyBase.Tables.Add(New mvReadingsDataTable(ds.Tables("mvReadings")))
            End If
            If (Not (ds.Tables("OCTOECHOS")) Is Nothing) Then
                MyBase.Tables.Add(New OCTOECHOSDataTable(ds.Tables("OCTOECHOS")))
            End If
            If (Not (ds.Tables("SimilarCodeTank")) Is Nothing) Then
                MyBase.Tables.Add(New SimilarCodeTankDataTable(ds.Tables("SimilarCodeTank")))
            End If
            If (Not (ds.Tables("SpecialSaturday")) Is Nothing) Then
                MyBase.Tables.Add(New SpecialSaturdayDataTable(ds.Tables("SpecialSaturday")))
            End If
            If (Not (ds.Tables("SpecialSun")) Is Nothing) Then
                MyBase.Tables.Add(New SpecialSunDataTable(ds.Tables("SpecialSun")))
            End If
            If (Not (ds.Tables("SSnReadings")) Is Nothing) Then
                MyBase.Tables.Add(New SSnReadingsDataTable(ds.Tables("SSnReadings")))
            End If
            If (Not (ds.Tables("SStReadings")) Is Nothing) Then
                MyBase.Tables.Add(New SStReadingsDataTable(ds.Tables("SStReadings")))
            End If
            If (Not (ds.Tables("Triodion")) Is Nothing) Then
                MyBase.Tables.Add(New TriodionDataTable(ds.Tables("Triodion")))
            End If
            If (Not (ds.Tables("TRISAGIONtext")) Is Nothing) Then
                MyBase.Tables.Add(New TRISAGIONtextDataTable(ds.Tables("TRISAGIONtext")))
            End If
            If (Not (ds.Tables("tvReadings")) Is Nothing) Then
                MyBase.Tables.Add(New tvReadingsDataTable(ds.Tables("tvReadings")))
            End If
            If (Not (ds.Tables("WorkMenaion")) Is Nothing) Then
                MyBase.Tables.Add(New WorkMenaionDataTable(ds.Tables("WorkMenaion")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
