<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class HeadForm
    Inherits System.Windows.Forms.Form

    Public CalendarIndex As Integer
    Private AfterCrossStartDate As Date
    Public AfterCrossFeastIndex As Integer
    Public DayofWeekIndex As Integer
    Public Eothina As Integer
    Public TriodionIndex As Integer
    Public AcceptKEEPINGYourDATA As Boolean
    Private EnteredPassword As String
    Private DayofWeekText As String
    Private EasterDate As Date
    Private ArabicMonth As String
    Private LastEasterDate As Date
    Private TriodionStartDate As Date
    Private CrossFeastDate As Date
    Private LastCrossFeastDate As Date
    Private LastAfterCrossStartDate As Date
    Private LeaveTakingPresentation As Date
    Private LeaveTakingPentecost As Date
    Private PreviousFridayDate As Date
    Private AllSaintsDay As Date
    Private Acathist5 As Date
    Private Acathist4 As Date
    Private Acathist3 As Date
    Private Acathist2 As Date
    Private Acathist1 As Date
    Private oRange As Microsoft.Office.Interop.Excel.Range
    Private EnteredEmail As String
    Private WeeklyTone As Integer
    Private EpistleTxt As String
    Private GospelTxt As String
    Private EpistleHolder As String
    Private GospelHolder As String
    Private LRGospelHolder As String
    Private LREpistleHolder As String
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Nordedor_QualeNorDataSet = New MelvoTor.nordedor_QualeNorDataSet()
        Me.MenaionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenaionTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.MenaionTableAdapter()
        Me.TableAdapterManager = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.TableAdapterManager()
        Me.TriodionTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.TriodionTableAdapter()
        Me.TriodionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DayPanel = New System.Windows.Forms.Panel()
        Me.CalendarOrthrosBox = New System.Windows.Forms.TextBox()
        Me.CalendarBoxMIDDLE = New System.Windows.Forms.TextBox()
        Me.CalendarBoxBOTTOM = New System.Windows.Forms.TextBox()
        Me.CalendarEpistleBox = New System.Windows.Forms.TextBox()
        Me.CalendarGospelBox = New System.Windows.Forms.TextBox()
        Me.CalendarPanel = New System.Windows.Forms.Panel()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.MinusOneWeek = New System.Windows.Forms.Button()
        Me.PlusOneYear = New System.Windows.Forms.Button()
        Me.PlusOneWeek = New System.Windows.Forms.Button()
        Me.MinusOneDay = New System.Windows.Forms.Button()
        Me.PlusOneDay = New System.Windows.Forms.Button()
        Me.MinusOneYear = New System.Windows.Forms.Button()
        Me.Coordinate = New System.Windows.Forms.Button()
        Me.HeaderText = New System.Windows.Forms.TextBox()
        Me.DetailedMenaionTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.DetailedMenaionTableAdapter()
        Me.DetailedMenaionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkMenaionTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.WorkMenaionTableAdapter()
        Me.WorkMenaionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MvReadingsTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.mvReadingsTableAdapter()
        Me.MvReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedTriodionTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.DetailedTriodionTableAdapter()
        Me.DetailedTriodionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TvReadingsTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.tvReadingsTableAdapter()
        Me.TvReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AfterCrossTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.AfterCrossTableAdapter()
        Me.AfterCrossBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpecialSunTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.SpecialSunTableAdapter()
        Me.SpecialSunBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedSSunTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.DetailedSSunTableAdapter()
        Me.DetailedSSunBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSnReadingsTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.SSnReadingsTableAdapter()
        Me.SSnReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpecialSaturdayTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.SpecialSaturdayTableAdapter()
        Me.SpecialSaturdayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedSSatTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.DetailedSSatTableAdapter()
        Me.DetailedSSatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SStReadingsTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.SStReadingsTableAdapter()
        Me.SStReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DailyTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.DailyTableAdapter()
        Me.DailyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedDailyTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.DetailedDailyTableAdapter()
        Me.DetailedDailyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OCTOECHOSTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.OCTOECHOSTableAdapter()
        Me.OCTOECHOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EothenaTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.EothenaTableAdapter()
        Me.EothenaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CalculatedTableTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.CalculatedTableTableAdapter()
        Me.CalculatedTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckerBoardTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.CheckerBoardTableAdapter()
        Me.CheckerBoardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRISAGIONtextTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.TRISAGIONtextTableAdapter()
        Me.TRISAGIONtextBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LOGUsersTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.LOGUsersTableAdapter()
        Me.LOGUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimilarCodeTankTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.SimilarCodeTankTableAdapter()
        Me.SimilarCodeTankBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.overlaypanel = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CalendarToneBox = New System.Windows.Forms.TextBox()
        Me.PRINTtypiconBTN = New System.Windows.Forms.Button()
        Me.OctaveMarker = New System.Windows.Forms.Label()
        Me.Nordedor_QualeNorDataSet1 = New MelvoTor.nordedor_QualeNorDataSet()
        Me.TypiconRichTextBox = New MelvoTor.myRichTextBoxEx()
        Me.PRINTcalendarBTN = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Nordedor_QualeNorDataSet2 = New MelvoTor.nordedor_QualeNorDataSet()
        Me.OPENCLOSEtabs = New System.Windows.Forms.Button()
        Me.TabPageFEASTS = New System.Windows.Forms.TabPage()
        Me.SSUN_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.AC_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.AC_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.T_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.T_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.M_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.M_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.LOGIndexTextBox = New System.Windows.Forms.TextBox()
        Me.LOGDateTextBox = New System.Windows.Forms.TextBox()
        Me.LOGTimeTextBox = New System.Windows.Forms.TextBox()
        Me.LOGUserNameTextBox = New System.Windows.Forms.TextBox()
        Me.LOGPCNameTextBox = New System.Windows.Forms.TextBox()
        Me.LOGOSTextBox = New System.Windows.Forms.TextBox()
        Me.LOGVersionTextBox = New System.Windows.Forms.TextBox()
        Me.LOGPlatformTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.IndexTextBox1 = New System.Windows.Forms.TextBox()
        Me.SimilarCodeTextBox = New System.Windows.Forms.TextBox()
        Me.IndexTextBox = New System.Windows.Forms.TextBox()
        Me.TrisagionINDEXTextBox = New System.Windows.Forms.TextBox()
        Me.TrisagionTXTTextBox = New System.Windows.Forms.TextBox()
        Me.CBIdTextBox = New System.Windows.Forms.TextBox()
        Me.CBMenaionQTextBox = New System.Windows.Forms.TextBox()
        Me.CBTriodionQTextBox = New System.Windows.Forms.TextBox()
        Me.CBAfterCrossQTextBox = New System.Windows.Forms.TextBox()
        Me.CBDayQTextBox = New System.Windows.Forms.TextBox()
        Me.CBTrop1TextBox = New System.Windows.Forms.TextBox()
        Me.CBTrop2TextBox = New System.Windows.Forms.TextBox()
        Me.CBTrop3TextBox = New System.Windows.Forms.TextBox()
        Me.CBTitularTextBox = New System.Windows.Forms.TextBox()
        Me.CBKondakionTextBox = New System.Windows.Forms.TextBox()
        Me.CBAntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.CBIsodhikonTextBox = New System.Windows.Forms.TextBox()
        Me.CBTrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.CBHirmosTextBox = New System.Windows.Forms.TextBox()
        Me.CBKinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.CBPostComTextBox = New System.Windows.Forms.TextBox()
        Me.CBApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.CBSpecialTextBox = New System.Windows.Forms.TextBox()
        Me.CBLiturgyTextBox = New System.Windows.Forms.TextBox()
        Me.CBGMATextBox = New System.Windows.Forms.TextBox()
        Me.CBOrthrosTextBox = New System.Windows.Forms.TextBox()
        Me.CBEpistleTextBox = New System.Windows.Forms.TextBox()
        Me.CBGospelTextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty1TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty2TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty3TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty4TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty5TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty6TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty7TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty8TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty9TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty10TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty11TextBox = New System.Windows.Forms.TextBox()
        Me.CALidTextBox = New System.Windows.Forms.TextBox()
        Me.MenaionQTextBox = New System.Windows.Forms.TextBox()
        Me.TriodionQTextBox = New System.Windows.Forms.TextBox()
        Me.AfterCrossQTextBox = New System.Windows.Forms.TextBox()
        Me.DayQTextBox = New System.Windows.Forms.TextBox()
        Me.LiturgyCALTextBox = New System.Windows.Forms.TextBox()
        Me.IsozikonCALTextBox = New System.Windows.Forms.TextBox()
        Me.KondakionCALTextBox = New System.Windows.Forms.TextBox()
        Me.TrisagionQTextBox = New System.Windows.Forms.TextBox()
        Me.HirmosCalTextBox = New System.Windows.Forms.TextBox()
        Me.ApolysisCALTextBox = New System.Windows.Forms.TextBox()
        Me.AscetismCALTextBox = New System.Windows.Forms.TextBox()
        Me.RecordDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.EO_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.EO_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.EO_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.EO_Orthros_Gospel_TextTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_TroparionTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_HypacoiTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_TheotokionTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_KondakionTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_ProkimenonTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_AlleluiaTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_TroparionTextTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_AntiphonsTEXTTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_AntiphonsPRAYERTextBox = New System.Windows.Forms.TextBox()
        Me.DD_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Antiphons_PrayerTextBox = New System.Windows.Forms.TextBox()
        Me.DD_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.DD_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.DD_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.DD_TheotokionTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.DD_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.DD_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.DD_ProkimenonTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.DD_AlleluiaTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DD_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.DD_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.DD_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.D_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.D_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.D_Antiphons_PrayerTextBox = New System.Windows.Forms.TextBox()
        Me.D_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.D_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.D_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.D_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.D_TheotokionTextBox = New System.Windows.Forms.TextBox()
        Me.D_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.D_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.D_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.D_ProkimenonTextBox = New System.Windows.Forms.TextBox()
        Me.D_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.D_AlleluiaTextBox = New System.Windows.Forms.TextBox()
        Me.D_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.D_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.D_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.D_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.D_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.SStIndexTextBox = New System.Windows.Forms.TextBox()
        Me.SStReading1TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading2TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading3TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading4TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading5TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading6TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading7TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading8TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading9TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Field1TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Field2TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Field3TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Liturgy_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Special_BlessingsTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.SSnIndexTextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading1TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading2TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading3TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading4TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading5TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading6TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading7TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading8TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading9TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Field1TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Field2TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Field3TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Liturgy_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Special_BlessingsTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.AC_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.AC_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.AC_Short_NameTextBox = New System.Windows.Forms.TextBox()
        Me.AC_DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.AC_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.AC_Gospel_TextTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TriodionCross = New System.Windows.Forms.TextBox()
        Me.TvIndexTextBox = New System.Windows.Forms.TextBox()
        Me.TvReading1TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading2TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading3TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading4TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading5TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading6TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading7TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading8TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading9TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Field1TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Field2TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Field3TextBox = New System.Windows.Forms.TextBox()
        Me.T_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.T_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.T_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.T_Liturgy_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.T_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.T_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.T_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.T_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.T_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.T_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.T_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.T_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.T_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.T_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.T_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.T_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.T_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.T_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.T_Special_BlessingsTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SaveMenaion = New System.Windows.Forms.Button()
        Me.MvIndexTextBox = New System.Windows.Forms.TextBox()
        Me.MvReading1TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading2TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading3TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading4TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading5TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading6TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading7TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading8TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading9TextBox = New System.Windows.Forms.TextBox()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.CellengthTextBox = New System.Windows.Forms.TextBox()
        Me.MENAIONshortFEAST = New System.Windows.Forms.TextBox()
        Me.TransplantedFEAST = New System.Windows.Forms.TextBox()
        Me.ClassFeastTextBox = New System.Windows.Forms.TextBox()
        Me.SynaxarionTextBox = New System.Windows.Forms.TextBox()
        Me.DM_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.DM_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.DM_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.DM_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DM_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.DM_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.DM_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Field1TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Field2TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Field3TextBox = New System.Windows.Forms.TextBox()
        Me.M_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.M_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.M_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.M_Liturgy_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.M_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.M_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.M_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.M_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.M_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.M_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.M_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.M_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.M_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.M_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.M_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.M_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.M_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.M_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.M_Special_BlessingsTextBox = New System.Windows.Forms.TextBox()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.SSAT_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.TypiconRules = New System.Windows.Forms.TextBox()
        Me.SSUN_ClassLabel = New System.Windows.Forms.Label()
        Me.M_ClassLabel = New System.Windows.Forms.Label()
        Me.M_FeastLabel = New System.Windows.Forms.Label()
        Me.T_ClassLabel = New System.Windows.Forms.Label()
        Me.T_FeastLabel = New System.Windows.Forms.Label()
        Me.AC_FeastLabel = New System.Windows.Forms.Label()
        Me.AC_ClassLabel = New System.Windows.Forms.Label()
        Me.SSUN_FeastLabel = New System.Windows.Forms.Label()
        Me.SSAT_FeastLabel = New System.Windows.Forms.Label()
        Me.SSAT_ClassLabel = New System.Windows.Forms.Label()
        CType(Me.Nordedor_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nordedor_QualeNorDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nordedor_QualeNorDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenaionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TriodionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedMenaionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkMenaionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MvReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedTriodionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AfterCrossBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialSunBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedSSunBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSnReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialSaturdayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedSSatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SStReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedDailyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OCTOECHOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EothenaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalculatedTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckerBoardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRISAGIONtextBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOGUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimilarCodeTankBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.overlaypanel.SuspendLayout()
        Me.DayPanel.SuspendLayout()
        Me.CalendarPanel.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.TabPageFEASTS.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Nordedor_QualeNorDataSet
        '
        Me.Nordedor_QualeNorDataSet.DataSetName = "nordedor_QualeNorDataSet"
        Me.Nordedor_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Nordedor_QualeNorDataSet1
        '
        Me.Nordedor_QualeNorDataSet1.DataSetName = "nordedor_QualeNorDataSet"
        Me.Nordedor_QualeNorDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Nordedor_QualeNorDataSet2
        '
        Me.Nordedor_QualeNorDataSet2.DataSetName = "nordedor_QualeNorDataSet"
        Me.Nordedor_QualeNorDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MenaionBindingSource
        '
        Me.MenaionBindingSource.DataMember = "Menaion"
        Me.MenaionBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'TriodionBindingSource
        '
        Me.TriodionBindingSource.DataMember = "Triodion"
        Me.TriodionBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'DetailedMenaionBindingSource
        '
        Me.DetailedMenaionBindingSource.DataMember = "DetailedMenaion"
        Me.DetailedMenaionBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'WorkMenaionBindingSource
        '
        Me.WorkMenaionBindingSource.DataMember = "WorkMenaion"
        Me.WorkMenaionBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'MvReadingsBindingSource
        '
        Me.MvReadingsBindingSource.DataMember = "mvReadings"
        Me.MvReadingsBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'DetailedTriodionBindingSource
        '
        Me.DetailedTriodionBindingSource.DataMember = "DetailedTriodion"
        Me.DetailedTriodionBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'TvReadingsBindingSource
        '
        Me.TvReadingsBindingSource.DataMember = "tvReadings"
        Me.TvReadingsBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'AfterCrossBindingSource
        '
        Me.AfterCrossBindingSource.DataMember = "AfterCross"
        Me.AfterCrossBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'SpecialSunBindingSource
        '
        Me.SpecialSunBindingSource.DataMember = "SpecialSun"
        Me.SpecialSunBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'DetailedSSunBindingSource
        '
        Me.DetailedSSunBindingSource.DataMember = "DetailedSSun"
        Me.DetailedSSunBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'SSnReadingsBindingSource
        '
        Me.SSnReadingsBindingSource.DataMember = "SSnReadings"
        Me.SSnReadingsBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'SpecialSaturdayBindingSource
        '
        Me.SpecialSaturdayBindingSource.DataMember = "SpecialSaturday"
        Me.SpecialSaturdayBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'DetailedSSatBindingSource
        '
        Me.DetailedSSatBindingSource.DataMember = "DetailedSSat"
        Me.DetailedSSatBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'SStReadingsBindingSource
        '
        Me.SStReadingsBindingSource.DataMember = "SStReadings"
        Me.SStReadingsBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'DailyBindingSource
        '
        Me.DailyBindingSource.DataMember = "Daily"
        Me.DailyBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'DetailedDailyBindingSource
        '
        Me.DetailedDailyBindingSource.DataMember = "DetailedDaily"
        Me.DetailedDailyBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'OCTOECHOSBindingSource
        '
        Me.OCTOECHOSBindingSource.DataMember = "OCTOECHOS"
        Me.OCTOECHOSBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'EothenaBindingSource
        '
        Me.EothenaBindingSource.DataMember = "Eothena"
        Me.EothenaBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'CalculatedTableBindingSource
        '
        Me.CalculatedTableBindingSource.DataMember = "CalculatedTable"
        Me.CalculatedTableBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'CheckerBoardBindingSource
        '
        Me.CheckerBoardBindingSource.DataMember = "CheckerBoard"
        Me.CheckerBoardBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'TRISAGIONtextBindingSource
        '
        Me.TRISAGIONtextBindingSource.DataMember = "TRISAGIONtext"
        Me.TRISAGIONtextBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'LOGUsersBindingSource
        '
        Me.LOGUsersBindingSource.DataMember = "LOGUsers"
        Me.LOGUsersBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'SimilarCodeTankBindingSource
        '
        Me.SimilarCodeTankBindingSource.DataMember = "SimilarCodeTank"
        Me.SimilarCodeTankBindingSource.DataSource = Me.Nordedor_QualeNorDataSet
        '
        'MenaionTableAdapter
        '
        Me.MenaionTableAdapter.ClearBeforeFill = True
        '
        'TriodionTableAdapter
        '
        Me.TriodionTableAdapter.ClearBeforeFill = True
        '
        'DetailedMenaionTableAdapter
        '
        Me.DetailedMenaionTableAdapter.ClearBeforeFill = True
        '
        'WorkMenaionTableAdapter
        '
        Me.WorkMenaionTableAdapter.ClearBeforeFill = True
        '
        'MvReadingsTableAdapter
        '
        Me.MvReadingsTableAdapter.ClearBeforeFill = True
        '
        'DetailedTriodionTableAdapter
        '
        Me.DetailedTriodionTableAdapter.ClearBeforeFill = True
        '
        'TvReadingsTableAdapter
        '
        Me.TvReadingsTableAdapter.ClearBeforeFill = True
        '
        'AfterCrossTableAdapter
        '
        Me.AfterCrossTableAdapter.ClearBeforeFill = True
        '
        'SpecialSunTableAdapter
        '
        Me.SpecialSunTableAdapter.ClearBeforeFill = True
        '
        'DetailedSSunTableAdapter
        '
        Me.DetailedSSunTableAdapter.ClearBeforeFill = True
        '
        'SSnReadingsTableAdapter
        '
        Me.SSnReadingsTableAdapter.ClearBeforeFill = True
        '
        'SpecialSaturdayTableAdapter
        '
        Me.SpecialSaturdayTableAdapter.ClearBeforeFill = True
        '
        'DetailedSSatTableAdapter
        '
        Me.DetailedSSatTableAdapter.ClearBeforeFill = True
        '
        'SStReadingsTableAdapter
        '
        Me.SStReadingsTableAdapter.ClearBeforeFill = True
        '
        'DailyTableAdapter
        '
        Me.DailyTableAdapter.ClearBeforeFill = True
        '
        'DetailedDailyTableAdapter
        '
        Me.DetailedDailyTableAdapter.ClearBeforeFill = True
        '
        'OCTOECHOSTableAdapter
        '
        Me.OCTOECHOSTableAdapter.ClearBeforeFill = True
        '
        'EothenaTableAdapter
        '
        Me.EothenaTableAdapter.ClearBeforeFill = True
        '
        'CalculatedTableTableAdapter
        '
        Me.CalculatedTableTableAdapter.ClearBeforeFill = True
        '
        'CheckerBoardTableAdapter
        '
        Me.CheckerBoardTableAdapter.ClearBeforeFill = True
        '
        'TRISAGIONtextTableAdapter
        '
        Me.TRISAGIONtextTableAdapter.ClearBeforeFill = True
        '
        'LOGUsersTableAdapter
        '
        Me.LOGUsersTableAdapter.ClearBeforeFill = True
        '
        'SimilarCodeTankTableAdapter
        '
        Me.SimilarCodeTankTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AfterCrossTableAdapter = Me.AfterCrossTableAdapter
        Me.TableAdapterManager.CalculatedTableTableAdapter = Me.CalculatedTableTableAdapter
        Me.TableAdapterManager.CheckerBoardTableAdapter = Me.CheckerBoardTableAdapter
        Me.TableAdapterManager.DailyTableAdapter = Me.DailyTableAdapter
        Me.TableAdapterManager.DetailedDailyTableAdapter = Me.DetailedDailyTableAdapter
        Me.TableAdapterManager.DetailedMenaionTableAdapter = Me.DetailedMenaionTableAdapter
        Me.TableAdapterManager.DetailedSSatTableAdapter = Me.DetailedSSatTableAdapter
        Me.TableAdapterManager.DetailedSSunTableAdapter = Me.DetailedSSunTableAdapter
        Me.TableAdapterManager.DetailedTriodionTableAdapter = Me.DetailedTriodionTableAdapter
        Me.TableAdapterManager.EothenaTableAdapter = Me.EothenaTableAdapter
        Me.TableAdapterManager.LOGUsersTableAdapter = Me.LOGUsersTableAdapter
        Me.TableAdapterManager.MenaionTableAdapter = Me.MenaionTableAdapter
        Me.TableAdapterManager.mvReadingsTableAdapter = Me.MvReadingsTableAdapter
        Me.TableAdapterManager.OCTOECHOSTableAdapter = Me.OCTOECHOSTableAdapter
        Me.TableAdapterManager.SimilarCodeTankTableAdapter = Me.SimilarCodeTankTableAdapter
        Me.TableAdapterManager.SpecialSaturdayTableAdapter = Me.SpecialSaturdayTableAdapter
        Me.TableAdapterManager.SpecialSunTableAdapter = Me.SpecialSunTableAdapter
        Me.TableAdapterManager.SSnReadingsTableAdapter = Me.SSnReadingsTableAdapter
        Me.TableAdapterManager.SStReadingsTableAdapter = Me.SStReadingsTableAdapter
        Me.TableAdapterManager.TriodionTableAdapter = Me.TriodionTableAdapter
        Me.TableAdapterManager.TRISAGIONtextTableAdapter = Me.TRISAGIONtextTableAdapter
        Me.TableAdapterManager.tvReadingsTableAdapter = Me.TvReadingsTableAdapter
        Me.TableAdapterManager.WorkMenaionTableAdapter = Me.WorkMenaionTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = MelvoTor.nordedor_QualeNorDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DatePicker
        '
        Me.DatePicker.Location = New System.Drawing.Point(10, 10)
        Me.DatePicker.Name = "DatePicker"
        Me.DatePicker.Size = New System.Drawing.Size(250, 24)
        Me.DatePicker.TabIndex = 0
        '
        'OPENCLOSEtabs
        '
        Me.OPENCLOSEtabs.Text = "TABS"
        Me.OPENCLOSEtabs.UseVisualStyleBackColor = True
        Me.OPENCLOSEtabs.Location = New System.Drawing.Point(640, 10)
        Me.OPENCLOSEtabs.Name = "OPENCLOSEtabs"
        Me.OPENCLOSEtabs.Size = New System.Drawing.Size(150, 26)
        Me.OPENCLOSEtabs.TabIndex = 1
        '
        'MinusOneYear
        '
        Me.MinusOneYear.Text = "- YEAR"
        Me.MinusOneYear.UseVisualStyleBackColor = True
        Me.MinusOneYear.Location = New System.Drawing.Point(10, 42)
        Me.MinusOneYear.Name = "MinusOneYear"
        Me.MinusOneYear.Size = New System.Drawing.Size(80, 26)
        Me.MinusOneYear.TabIndex = 2
        '
        'MinusOneWeek
        '
        Me.MinusOneWeek.Text = "- WEEK"
        Me.MinusOneWeek.UseVisualStyleBackColor = True
        Me.MinusOneWeek.Location = New System.Drawing.Point(95, 42)
        Me.MinusOneWeek.Name = "MinusOneWeek"
        Me.MinusOneWeek.Size = New System.Drawing.Size(80, 26)
        Me.MinusOneWeek.TabIndex = 3
        '
        'MinusOneDay
        '
        Me.MinusOneDay.Text = "- DAY"
        Me.MinusOneDay.UseVisualStyleBackColor = True
        Me.MinusOneDay.Location = New System.Drawing.Point(180, 42)
        Me.MinusOneDay.Name = "MinusOneDay"
        Me.MinusOneDay.Size = New System.Drawing.Size(80, 26)
        Me.MinusOneDay.TabIndex = 4
        '
        'PlusOneDay
        '
        Me.PlusOneDay.Text = "+ DAY"
        Me.PlusOneDay.UseVisualStyleBackColor = True
        Me.PlusOneDay.Location = New System.Drawing.Point(265, 42)
        Me.PlusOneDay.Name = "PlusOneDay"
        Me.PlusOneDay.Size = New System.Drawing.Size(80, 26)
        Me.PlusOneDay.TabIndex = 5
        '
        'PlusOneWeek
        '
        Me.PlusOneWeek.Text = "+ WEEK"
        Me.PlusOneWeek.UseVisualStyleBackColor = True
        Me.PlusOneWeek.Location = New System.Drawing.Point(350, 42)
        Me.PlusOneWeek.Name = "PlusOneWeek"
        Me.PlusOneWeek.Size = New System.Drawing.Size(80, 26)
        Me.PlusOneWeek.TabIndex = 6
        '
        'PlusOneYear
        '
        Me.PlusOneYear.Text = "+ YEAR"
        Me.PlusOneYear.UseVisualStyleBackColor = True
        Me.PlusOneYear.Location = New System.Drawing.Point(435, 42)
        Me.PlusOneYear.Name = "PlusOneYear"
        Me.PlusOneYear.Size = New System.Drawing.Size(80, 26)
        Me.PlusOneYear.TabIndex = 7
        '
        'Coordinate
        '
        Me.Coordinate.Text = "TRIODION LIST"
        Me.Coordinate.UseVisualStyleBackColor = True
        Me.Coordinate.Location = New System.Drawing.Point(530, 42)
        Me.Coordinate.Name = "Coordinate"
        Me.Coordinate.Size = New System.Drawing.Size(130, 26)
        Me.Coordinate.TabIndex = 8
        '
        'PRINTtypiconBTN
        '
        Me.PRINTtypiconBTN.Text = "PRINT TYPICON"
        Me.PRINTtypiconBTN.UseVisualStyleBackColor = True
        Me.PRINTtypiconBTN.Location = New System.Drawing.Point(10, 74)
        Me.PRINTtypiconBTN.Name = "PRINTtypiconBTN"
        Me.PRINTtypiconBTN.Size = New System.Drawing.Size(180, 26)
        Me.PRINTtypiconBTN.TabIndex = 9
        '
        'PRINTcalendarBTN
        '
        Me.PRINTcalendarBTN.Text = "PRINT CALENDAR"
        Me.PRINTcalendarBTN.UseVisualStyleBackColor = True
        Me.PRINTcalendarBTN.Location = New System.Drawing.Point(200, 74)
        Me.PRINTcalendarBTN.Name = "PRINTcalendarBTN"
        Me.PRINTcalendarBTN.Size = New System.Drawing.Size(180, 26)
        Me.PRINTcalendarBTN.TabIndex = 10
        '
        'HeaderText
        '
        Me.HeaderText.Location = New System.Drawing.Point(10, 106)
        Me.HeaderText.Name = "HeaderText"
        Me.HeaderText.Size = New System.Drawing.Size(780, 22)
        Me.HeaderText.TabIndex = 11
        '
        'TypiconRules
        '
        Me.TypiconRules.Location = New System.Drawing.Point(10, 134)
        Me.TypiconRules.Name = "TypiconRules"
        Me.TypiconRules.Size = New System.Drawing.Size(780, 22)
        Me.TypiconRules.TabIndex = 12
        '
        'DayPanel
        '
        Me.DayPanel.Controls.Add(Me.CalendarPanel)
        Me.DayPanel.Location = New System.Drawing.Point(10, 162)
        Me.DayPanel.Name = "DayPanel"
        Me.DayPanel.Size = New System.Drawing.Size(780, 176)
        Me.DayPanel.TabIndex = 13
        '
        'CalendarPanel
        '
        Me.CalendarPanel.Controls.Add(Me.CalendarToneBox)
        Me.CalendarPanel.Controls.Add(Me.CalendarOrthrosBox)
        Me.CalendarPanel.Controls.Add(Me.OctaveMarker)
        Me.CalendarPanel.Controls.Add(Me.CalendarBoxMIDDLE)
        Me.CalendarPanel.Controls.Add(Me.CalendarBoxBOTTOM)
        Me.CalendarPanel.Controls.Add(Me.CalendarEpistleBox)
        Me.CalendarPanel.Controls.Add(Me.CalendarGospelBox)
        Me.CalendarPanel.BackColor = System.Drawing.Color.White
        Me.CalendarPanel.Location = New System.Drawing.Point(8, 8)
        Me.CalendarPanel.Name = "CalendarPanel"
        Me.CalendarPanel.Size = New System.Drawing.Size(764, 160)
        Me.CalendarPanel.TabIndex = 0
        '
        'CalendarToneBox
        '
        Me.CalendarToneBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CalendarToneBox.Location = New System.Drawing.Point(5, 5)
        Me.CalendarToneBox.Name = "CalendarToneBox"
        Me.CalendarToneBox.Size = New System.Drawing.Size(40, 22)
        Me.CalendarToneBox.TabIndex = 0
        '
        'CalendarOrthrosBox
        '
        Me.CalendarOrthrosBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CalendarOrthrosBox.Location = New System.Drawing.Point(50, 5)
        Me.CalendarOrthrosBox.Name = "CalendarOrthrosBox"
        Me.CalendarOrthrosBox.Size = New System.Drawing.Size(640, 22)
        Me.CalendarOrthrosBox.TabIndex = 1
        '
        'OctaveMarker
        '
        Me.OctaveMarker.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OctaveMarker.Location = New System.Drawing.Point(700, 5)
        Me.OctaveMarker.Name = "OctaveMarker"
        Me.OctaveMarker.Size = New System.Drawing.Size(55, 22)
        Me.OctaveMarker.TabIndex = 2
        '
        'CalendarBoxMIDDLE
        '
        Me.CalendarBoxMIDDLE.Multiline = True
        Me.CalendarBoxMIDDLE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CalendarBoxMIDDLE.Location = New System.Drawing.Point(5, 32)
        Me.CalendarBoxMIDDLE.Name = "CalendarBoxMIDDLE"
        Me.CalendarBoxMIDDLE.Size = New System.Drawing.Size(754, 70)
        Me.CalendarBoxMIDDLE.TabIndex = 3
        '
        'CalendarBoxBOTTOM
        '
        Me.CalendarBoxBOTTOM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CalendarBoxBOTTOM.Location = New System.Drawing.Point(5, 106)
        Me.CalendarBoxBOTTOM.Name = "CalendarBoxBOTTOM"
        Me.CalendarBoxBOTTOM.Size = New System.Drawing.Size(754, 22)
        Me.CalendarBoxBOTTOM.TabIndex = 4
        '
        'CalendarEpistleBox
        '
        Me.CalendarEpistleBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CalendarEpistleBox.Location = New System.Drawing.Point(5, 132)
        Me.CalendarEpistleBox.Name = "CalendarEpistleBox"
        Me.CalendarEpistleBox.Size = New System.Drawing.Size(374, 22)
        Me.CalendarEpistleBox.TabIndex = 5
        '
        'CalendarGospelBox
        '
        Me.CalendarGospelBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CalendarGospelBox.Location = New System.Drawing.Point(385, 132)
        Me.CalendarGospelBox.Name = "CalendarGospelBox"
        Me.CalendarGospelBox.Size = New System.Drawing.Size(374, 22)
        Me.CalendarGospelBox.TabIndex = 6
        '
        'TypiconRichTextBox
        '
        Me.TypiconRichTextBox.Text = ""
        Me.TypiconRichTextBox.Location = New System.Drawing.Point(10, 346)
        Me.TypiconRichTextBox.Name = "TypiconRichTextBox"
        Me.TypiconRichTextBox.Size = New System.Drawing.Size(780, 480)
        Me.TypiconRichTextBox.TabIndex = 14
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabPageFEASTS)
        Me.MainTabControl.Controls.Add(Me.TabPage1)
        Me.MainTabControl.Controls.Add(Me.TabPage2)
        Me.MainTabControl.Controls.Add(Me.TabPage3)
        Me.MainTabControl.Controls.Add(Me.TabPage4)
        Me.MainTabControl.Controls.Add(Me.TabPage5)
        Me.MainTabControl.Controls.Add(Me.TabPage6)
        Me.MainTabControl.Controls.Add(Me.TabPage7)
        Me.MainTabControl.Controls.Add(Me.TabPage8)
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Location = New System.Drawing.Point(810, 10)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.Size = New System.Drawing.Size(800, 816)
        Me.MainTabControl.TabIndex = 15
        '
        'TabPageFEASTS
        '
        Me.TabPageFEASTS.Controls.Add(Me.SSUN_FeastLabel)
        Me.TabPageFEASTS.Controls.Add(Me.SSUN_FeastTextBox)
        Me.TabPageFEASTS.Controls.Add(Me.SSUN_ClassLabel)
        Me.TabPageFEASTS.Controls.Add(Me.SSUN_ClassTextBox)
        Me.TabPageFEASTS.Controls.Add(Me.AC_FeastLabel)
        Me.TabPageFEASTS.Controls.Add(Me.AC_FeastTextBox)
        Me.TabPageFEASTS.Controls.Add(Me.AC_ClassLabel)
        Me.TabPageFEASTS.Controls.Add(Me.AC_ClassTextBox)
        Me.TabPageFEASTS.Controls.Add(Me.T_FeastLabel)
        Me.TabPageFEASTS.Controls.Add(Me.T_FeastTextBox)
        Me.TabPageFEASTS.Controls.Add(Me.T_ClassLabel)
        Me.TabPageFEASTS.Controls.Add(Me.T_ClassTextBox)
        Me.TabPageFEASTS.Controls.Add(Me.M_FeastLabel)
        Me.TabPageFEASTS.Controls.Add(Me.M_FeastTextBox)
        Me.TabPageFEASTS.Controls.Add(Me.M_ClassLabel)
        Me.TabPageFEASTS.Controls.Add(Me.M_ClassTextBox)
        Me.TabPageFEASTS.Controls.Add(Me.SSAT_FeastLabel)
        Me.TabPageFEASTS.Controls.Add(Me.SSAT_FeastTextBox)
        Me.TabPageFEASTS.Controls.Add(Me.SSAT_ClassLabel)
        Me.TabPageFEASTS.Controls.Add(Me.SSAT_ClassTextBox)
        Me.TabPageFEASTS.AutoScroll = True
        Me.TabPageFEASTS.Location = New System.Drawing.Point(4, 22)
        Me.TabPageFEASTS.Name = "TabPageFEASTS"
        Me.TabPageFEASTS.Size = New System.Drawing.Size(792, 790)
        Me.TabPageFEASTS.TabIndex = 0
        Me.TabPageFEASTS.Text = "FEASTS"
        Me.TabPageFEASTS.UseVisualStyleBackColor = True
        '
        'SSUN_FeastLabel
        '
        Me.SSUN_FeastLabel.Text = "SSUN Feast:"
        Me.SSUN_FeastLabel.Location = New System.Drawing.Point(6, 9)
        Me.SSUN_FeastLabel.Name = "SSUN_FeastLabel"
        Me.SSUN_FeastLabel.Size = New System.Drawing.Size(120, 20)
        Me.SSUN_FeastLabel.TabIndex = 0
        '
        'SSUN_FeastTextBox
        '
        Me.SSUN_FeastTextBox.Location = New System.Drawing.Point(130, 6)
        Me.SSUN_FeastTextBox.Name = "SSUN_FeastTextBox"
        Me.SSUN_FeastTextBox.Size = New System.Drawing.Size(640, 22)
        Me.SSUN_FeastTextBox.TabIndex = 1
        Me.SSUN_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Feast", True))
        '
        'SSUN_ClassLabel
        '
        Me.SSUN_ClassLabel.Text = "SSUN Class:"
        Me.SSUN_ClassLabel.Location = New System.Drawing.Point(6, 37)
        Me.SSUN_ClassLabel.Name = "SSUN_ClassLabel"
        Me.SSUN_ClassLabel.Size = New System.Drawing.Size(120, 20)
        Me.SSUN_ClassLabel.TabIndex = 2
        '
        'SSUN_ClassTextBox
        '
        Me.SSUN_ClassTextBox.Location = New System.Drawing.Point(130, 34)
        Me.SSUN_ClassTextBox.Name = "SSUN_ClassTextBox"
        Me.SSUN_ClassTextBox.Size = New System.Drawing.Size(640, 22)
        Me.SSUN_ClassTextBox.TabIndex = 3
        Me.SSUN_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Class", True))
        '
        'AC_FeastLabel
        '
        Me.AC_FeastLabel.Text = "AC Feast:"
        Me.AC_FeastLabel.Location = New System.Drawing.Point(6, 65)
        Me.AC_FeastLabel.Name = "AC_FeastLabel"
        Me.AC_FeastLabel.Size = New System.Drawing.Size(120, 20)
        Me.AC_FeastLabel.TabIndex = 4
        '
        'AC_FeastTextBox
        '
        Me.AC_FeastTextBox.Location = New System.Drawing.Point(130, 62)
        Me.AC_FeastTextBox.Name = "AC_FeastTextBox"
        Me.AC_FeastTextBox.Size = New System.Drawing.Size(640, 22)
        Me.AC_FeastTextBox.TabIndex = 5
        Me.AC_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Feast", True))
        '
        'AC_ClassLabel
        '
        Me.AC_ClassLabel.Text = "AC Class:"
        Me.AC_ClassLabel.Location = New System.Drawing.Point(6, 93)
        Me.AC_ClassLabel.Name = "AC_ClassLabel"
        Me.AC_ClassLabel.Size = New System.Drawing.Size(120, 20)
        Me.AC_ClassLabel.TabIndex = 6
        '
        'AC_ClassTextBox
        '
        Me.AC_ClassTextBox.Location = New System.Drawing.Point(130, 90)
        Me.AC_ClassTextBox.Name = "AC_ClassTextBox"
        Me.AC_ClassTextBox.Size = New System.Drawing.Size(640, 22)
        Me.AC_ClassTextBox.TabIndex = 7
        Me.AC_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Class", True))
        '
        'T_FeastLabel
        '
        Me.T_FeastLabel.Text = "T Feast:"
        Me.T_FeastLabel.Location = New System.Drawing.Point(6, 121)
        Me.T_FeastLabel.Name = "T_FeastLabel"
        Me.T_FeastLabel.Size = New System.Drawing.Size(120, 20)
        Me.T_FeastLabel.TabIndex = 8
        '
        'T_FeastTextBox
        '
        Me.T_FeastTextBox.Location = New System.Drawing.Point(130, 118)
        Me.T_FeastTextBox.Name = "T_FeastTextBox"
        Me.T_FeastTextBox.Size = New System.Drawing.Size(640, 22)
        Me.T_FeastTextBox.TabIndex = 9
        Me.T_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Feast", True))
        '
        'T_ClassLabel
        '
        Me.T_ClassLabel.Text = "T Class:"
        Me.T_ClassLabel.Location = New System.Drawing.Point(6, 149)
        Me.T_ClassLabel.Name = "T_ClassLabel"
        Me.T_ClassLabel.Size = New System.Drawing.Size(120, 20)
        Me.T_ClassLabel.TabIndex = 10
        '
        'T_ClassTextBox
        '
        Me.T_ClassTextBox.Location = New System.Drawing.Point(130, 146)
        Me.T_ClassTextBox.Name = "T_ClassTextBox"
        Me.T_ClassTextBox.Size = New System.Drawing.Size(640, 22)
        Me.T_ClassTextBox.TabIndex = 11
        Me.T_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Class", True))
        '
        'M_FeastLabel
        '
        Me.M_FeastLabel.Text = "M Feast:"
        Me.M_FeastLabel.Location = New System.Drawing.Point(6, 177)
        Me.M_FeastLabel.Name = "M_FeastLabel"
        Me.M_FeastLabel.Size = New System.Drawing.Size(120, 20)
        Me.M_FeastLabel.TabIndex = 12
        '
        'M_FeastTextBox
        '
        Me.M_FeastTextBox.Location = New System.Drawing.Point(130, 174)
        Me.M_FeastTextBox.Name = "M_FeastTextBox"
        Me.M_FeastTextBox.Size = New System.Drawing.Size(640, 22)
        Me.M_FeastTextBox.TabIndex = 13
        Me.M_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Feast", True))
        '
        'M_ClassLabel
        '
        Me.M_ClassLabel.Text = "M Class:"
        Me.M_ClassLabel.Location = New System.Drawing.Point(6, 205)
        Me.M_ClassLabel.Name = "M_ClassLabel"
        Me.M_ClassLabel.Size = New System.Drawing.Size(120, 20)
        Me.M_ClassLabel.TabIndex = 14
        '
        'M_ClassTextBox
        '
        Me.M_ClassTextBox.Location = New System.Drawing.Point(130, 202)
        Me.M_ClassTextBox.Name = "M_ClassTextBox"
        Me.M_ClassTextBox.Size = New System.Drawing.Size(640, 22)
        Me.M_ClassTextBox.TabIndex = 15
        Me.M_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Class", True))
        '
        'SSAT_FeastLabel
        '
        Me.SSAT_FeastLabel.Text = "SSAT Feast:"
        Me.SSAT_FeastLabel.Location = New System.Drawing.Point(6, 233)
        Me.SSAT_FeastLabel.Name = "SSAT_FeastLabel"
        Me.SSAT_FeastLabel.Size = New System.Drawing.Size(120, 20)
        Me.SSAT_FeastLabel.TabIndex = 16
        '
        'SSAT_FeastTextBox
        '
        Me.SSAT_FeastTextBox.Location = New System.Drawing.Point(130, 230)
        Me.SSAT_FeastTextBox.Name = "SSAT_FeastTextBox"
        Me.SSAT_FeastTextBox.Size = New System.Drawing.Size(640, 22)
        Me.SSAT_FeastTextBox.TabIndex = 17
        Me.SSAT_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Feast", True))
        '
        'SSAT_ClassLabel
        '
        Me.SSAT_ClassLabel.Text = "SSAT Class:"
        Me.SSAT_ClassLabel.Location = New System.Drawing.Point(6, 261)
        Me.SSAT_ClassLabel.Name = "SSAT_ClassLabel"
        Me.SSAT_ClassLabel.Size = New System.Drawing.Size(120, 20)
        Me.SSAT_ClassLabel.TabIndex = 18
        '
        'SSAT_ClassTextBox
        '
        Me.SSAT_ClassTextBox.Location = New System.Drawing.Point(130, 258)
        Me.SSAT_ClassTextBox.Name = "SSAT_ClassTextBox"
        Me.SSAT_ClassTextBox.Size = New System.Drawing.Size(640, 22)
        Me.SSAT_ClassTextBox.TabIndex = 19
        Me.SSAT_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Class", True))
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SaveMenaion)
        Me.TabPage1.Controls.Add(Me.MvIndexTextBox)
        Me.TabPage1.Controls.Add(Me.MvReading1TextBox)
        Me.TabPage1.Controls.Add(Me.MvReading2TextBox)
        Me.TabPage1.Controls.Add(Me.MvReading3TextBox)
        Me.TabPage1.Controls.Add(Me.MvReading4TextBox)
        Me.TabPage1.Controls.Add(Me.MvReading5TextBox)
        Me.TabPage1.Controls.Add(Me.MvReading6TextBox)
        Me.TabPage1.Controls.Add(Me.MvReading7TextBox)
        Me.TabPage1.Controls.Add(Me.MvReading8TextBox)
        Me.TabPage1.Controls.Add(Me.MvReading9TextBox)
        Me.TabPage1.Controls.Add(Me.IdTextBox)
        Me.TabPage1.Controls.Add(Me.CellengthTextBox)
        Me.TabPage1.Controls.Add(Me.MENAIONshortFEAST)
        Me.TabPage1.Controls.Add(Me.TransplantedFEAST)
        Me.TabPage1.Controls.Add(Me.ClassFeastTextBox)
        Me.TabPage1.Controls.Add(Me.SynaxarionTextBox)
        Me.TabPage1.Controls.Add(Me.DM_IndexTextBox)
        Me.TabPage1.Controls.Add(Me.DM_AntiphonsTextBox)
        Me.TabPage1.Controls.Add(Me.DM_IsozikonTextBox)
        Me.TabPage1.Controls.Add(Me.DM_Troparion1TextBox)
        Me.TabPage1.Controls.Add(Me.DM_Troparion2TextBox)
        Me.TabPage1.Controls.Add(Me.DM_Troparion3TextBox)
        Me.TabPage1.Controls.Add(Me.DM_Kondakion1TextBox)
        Me.TabPage1.Controls.Add(Me.DM_Kondakion2TextBox)
        Me.TabPage1.Controls.Add(Me.DM_TrisagionTextBox)
        Me.TabPage1.Controls.Add(Me.DM_Liturgy_EpistleTextBox)
        Me.TabPage1.Controls.Add(Me.DM_Liturgy_GospelTextBox)
        Me.TabPage1.Controls.Add(Me.DM_HirmosTextBox)
        Me.TabPage1.Controls.Add(Me.DM_KinonikonTextBox)
        Me.TabPage1.Controls.Add(Me.DM_ApolysisTextBox)
        Me.TabPage1.Controls.Add(Me.DM_Field1TextBox)
        Me.TabPage1.Controls.Add(Me.DM_Field2TextBox)
        Me.TabPage1.Controls.Add(Me.DM_Field3TextBox)
        Me.TabPage1.Controls.Add(Me.M_IndexTextBox)
        Me.TabPage1.Controls.Add(Me.M_ReferenceTextBox)
        Me.TabPage1.Controls.Add(Me.M_Orthros_GospelTextBox)
        Me.TabPage1.Controls.Add(Me.M_Liturgy_TypeTextBox)
        Me.TabPage1.Controls.Add(Me.M_AntiphonsTextBox)
        Me.TabPage1.Controls.Add(Me.M_IsozikonTextBox)
        Me.TabPage1.Controls.Add(Me.M_Troparion1TextBox)
        Me.TabPage1.Controls.Add(Me.M_Troparion2TextBox)
        Me.TabPage1.Controls.Add(Me.M_Troparion3TextBox)
        Me.TabPage1.Controls.Add(Me.M_Kondakion1TextBox)
        Me.TabPage1.Controls.Add(Me.M_Kondakion2TextBox)
        Me.TabPage1.Controls.Add(Me.M_TrisagionTextBox)
        Me.TabPage1.Controls.Add(Me.M_Liturgy_EpistleTextBox)
        Me.TabPage1.Controls.Add(Me.M_Liturgy_GospelTextBox)
        Me.TabPage1.Controls.Add(Me.M_HirmosTextBox)
        Me.TabPage1.Controls.Add(Me.M_KinonikonTextBox)
        Me.TabPage1.Controls.Add(Me.M_Post_CommunionTextBox)
        Me.TabPage1.Controls.Add(Me.M_ApolysisTextBox)
        Me.TabPage1.Controls.Add(Me.M_Special_BlessingsTextBox)
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(792, 790)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "PAGE 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SaveMenaion
        '
        Me.SaveMenaion.Text = "SAVE MENAION"
        Me.SaveMenaion.UseVisualStyleBackColor = True
        Me.SaveMenaion.Location = New System.Drawing.Point(6, 6)
        Me.SaveMenaion.Name = "SaveMenaion"
        Me.SaveMenaion.Size = New System.Drawing.Size(180, 26)
        Me.SaveMenaion.TabIndex = 0
        '
        'MvIndexTextBox
        '
        Me.MvIndexTextBox.Location = New System.Drawing.Point(6, 38)
        Me.MvIndexTextBox.Name = "MvIndexTextBox"
        Me.MvIndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.MvIndexTextBox.TabIndex = 1
        Me.MvIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvIndex", True))
        '
        'MvReading1TextBox
        '
        Me.MvReading1TextBox.Location = New System.Drawing.Point(264, 38)
        Me.MvReading1TextBox.Name = "MvReading1TextBox"
        Me.MvReading1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.MvReading1TextBox.TabIndex = 2
        Me.MvReading1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading1", True))
        '
        'MvReading2TextBox
        '
        Me.MvReading2TextBox.Location = New System.Drawing.Point(522, 38)
        Me.MvReading2TextBox.Name = "MvReading2TextBox"
        Me.MvReading2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.MvReading2TextBox.TabIndex = 3
        Me.MvReading2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading2", True))
        '
        'MvReading3TextBox
        '
        Me.MvReading3TextBox.Location = New System.Drawing.Point(6, 64)
        Me.MvReading3TextBox.Name = "MvReading3TextBox"
        Me.MvReading3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.MvReading3TextBox.TabIndex = 4
        Me.MvReading3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading3", True))
        '
        'MvReading4TextBox
        '
        Me.MvReading4TextBox.Location = New System.Drawing.Point(264, 64)
        Me.MvReading4TextBox.Name = "MvReading4TextBox"
        Me.MvReading4TextBox.Size = New System.Drawing.Size(250, 22)
        Me.MvReading4TextBox.TabIndex = 5
        Me.MvReading4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading4", True))
        '
        'MvReading5TextBox
        '
        Me.MvReading5TextBox.Location = New System.Drawing.Point(522, 64)
        Me.MvReading5TextBox.Name = "MvReading5TextBox"
        Me.MvReading5TextBox.Size = New System.Drawing.Size(250, 22)
        Me.MvReading5TextBox.TabIndex = 6
        Me.MvReading5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading5", True))
        '
        'MvReading6TextBox
        '
        Me.MvReading6TextBox.Location = New System.Drawing.Point(6, 90)
        Me.MvReading6TextBox.Name = "MvReading6TextBox"
        Me.MvReading6TextBox.Size = New System.Drawing.Size(250, 22)
        Me.MvReading6TextBox.TabIndex = 7
        Me.MvReading6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading6", True))
        '
        'MvReading7TextBox
        '
        Me.MvReading7TextBox.Location = New System.Drawing.Point(264, 90)
        Me.MvReading7TextBox.Name = "MvReading7TextBox"
        Me.MvReading7TextBox.Size = New System.Drawing.Size(250, 22)
        Me.MvReading7TextBox.TabIndex = 8
        Me.MvReading7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading7", True))
        '
        'MvReading8TextBox
        '
        Me.MvReading8TextBox.Location = New System.Drawing.Point(522, 90)
        Me.MvReading8TextBox.Name = "MvReading8TextBox"
        Me.MvReading8TextBox.Size = New System.Drawing.Size(250, 22)
        Me.MvReading8TextBox.TabIndex = 9
        Me.MvReading8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading8", True))
        '
        'MvReading9TextBox
        '
        Me.MvReading9TextBox.Location = New System.Drawing.Point(6, 116)
        Me.MvReading9TextBox.Name = "MvReading9TextBox"
        Me.MvReading9TextBox.Size = New System.Drawing.Size(250, 22)
        Me.MvReading9TextBox.TabIndex = 10
        Me.MvReading9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading9", True))
        '
        'IdTextBox
        '
        Me.IdTextBox.Location = New System.Drawing.Point(264, 116)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(250, 22)
        Me.IdTextBox.TabIndex = 11
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "Id", True))
        '
        'CellengthTextBox
        '
        Me.CellengthTextBox.Location = New System.Drawing.Point(522, 116)
        Me.CellengthTextBox.Name = "CellengthTextBox"
        Me.CellengthTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CellengthTextBox.TabIndex = 12
        Me.CellengthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "Cellength", True))
        '
        'MENAIONshortFEAST
        '
        Me.MENAIONshortFEAST.Location = New System.Drawing.Point(6, 142)
        Me.MENAIONshortFEAST.Name = "MENAIONshortFEAST"
        Me.MENAIONshortFEAST.Size = New System.Drawing.Size(250, 22)
        Me.MENAIONshortFEAST.TabIndex = 13
        Me.MENAIONshortFEAST.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "Middle", True))
        '
        'TransplantedFEAST
        '
        Me.TransplantedFEAST.Location = New System.Drawing.Point(264, 142)
        Me.TransplantedFEAST.Name = "TransplantedFEAST"
        Me.TransplantedFEAST.Size = New System.Drawing.Size(250, 22)
        Me.TransplantedFEAST.TabIndex = 14
        Me.TransplantedFEAST.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "Bottom", True))
        '
        'ClassFeastTextBox
        '
        Me.ClassFeastTextBox.Location = New System.Drawing.Point(522, 142)
        Me.ClassFeastTextBox.Name = "ClassFeastTextBox"
        Me.ClassFeastTextBox.Size = New System.Drawing.Size(250, 22)
        Me.ClassFeastTextBox.TabIndex = 15
        Me.ClassFeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "ClassFeast", True))
        '
        'SynaxarionTextBox
        '
        Me.SynaxarionTextBox.Location = New System.Drawing.Point(6, 168)
        Me.SynaxarionTextBox.Name = "SynaxarionTextBox"
        Me.SynaxarionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SynaxarionTextBox.TabIndex = 16
        Me.SynaxarionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "Synaxarion", True))
        '
        'DM_IndexTextBox
        '
        Me.DM_IndexTextBox.Location = New System.Drawing.Point(264, 168)
        Me.DM_IndexTextBox.Name = "DM_IndexTextBox"
        Me.DM_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_IndexTextBox.TabIndex = 17
        Me.DM_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Index", True))
        '
        'DM_AntiphonsTextBox
        '
        Me.DM_AntiphonsTextBox.Location = New System.Drawing.Point(522, 168)
        Me.DM_AntiphonsTextBox.Name = "DM_AntiphonsTextBox"
        Me.DM_AntiphonsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_AntiphonsTextBox.TabIndex = 18
        Me.DM_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Antiphons", True))
        '
        'DM_IsozikonTextBox
        '
        Me.DM_IsozikonTextBox.Location = New System.Drawing.Point(6, 194)
        Me.DM_IsozikonTextBox.Name = "DM_IsozikonTextBox"
        Me.DM_IsozikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_IsozikonTextBox.TabIndex = 19
        Me.DM_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Isozikon", True))
        '
        'DM_Troparion1TextBox
        '
        Me.DM_Troparion1TextBox.Location = New System.Drawing.Point(264, 194)
        Me.DM_Troparion1TextBox.Name = "DM_Troparion1TextBox"
        Me.DM_Troparion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_Troparion1TextBox.TabIndex = 20
        Me.DM_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Troparion1", True))
        '
        'DM_Troparion2TextBox
        '
        Me.DM_Troparion2TextBox.Location = New System.Drawing.Point(522, 194)
        Me.DM_Troparion2TextBox.Name = "DM_Troparion2TextBox"
        Me.DM_Troparion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_Troparion2TextBox.TabIndex = 21
        Me.DM_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Troparion2", True))
        '
        'DM_Troparion3TextBox
        '
        Me.DM_Troparion3TextBox.Location = New System.Drawing.Point(6, 220)
        Me.DM_Troparion3TextBox.Name = "DM_Troparion3TextBox"
        Me.DM_Troparion3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_Troparion3TextBox.TabIndex = 22
        Me.DM_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Troparion3", True))
        '
        'DM_Kondakion1TextBox
        '
        Me.DM_Kondakion1TextBox.Location = New System.Drawing.Point(264, 220)
        Me.DM_Kondakion1TextBox.Name = "DM_Kondakion1TextBox"
        Me.DM_Kondakion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_Kondakion1TextBox.TabIndex = 23
        Me.DM_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Kondakion1", True))
        '
        'DM_Kondakion2TextBox
        '
        Me.DM_Kondakion2TextBox.Location = New System.Drawing.Point(522, 220)
        Me.DM_Kondakion2TextBox.Name = "DM_Kondakion2TextBox"
        Me.DM_Kondakion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_Kondakion2TextBox.TabIndex = 24
        Me.DM_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Kondakion2", True))
        '
        'DM_TrisagionTextBox
        '
        Me.DM_TrisagionTextBox.Location = New System.Drawing.Point(6, 246)
        Me.DM_TrisagionTextBox.Name = "DM_TrisagionTextBox"
        Me.DM_TrisagionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_TrisagionTextBox.TabIndex = 25
        Me.DM_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Trisagion", True))
        '
        'DM_Liturgy_EpistleTextBox
        '
        Me.DM_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(264, 246)
        Me.DM_Liturgy_EpistleTextBox.Name = "DM_Liturgy_EpistleTextBox"
        Me.DM_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_Liturgy_EpistleTextBox.TabIndex = 26
        Me.DM_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Liturgy Epistle", True))
        '
        'DM_Liturgy_GospelTextBox
        '
        Me.DM_Liturgy_GospelTextBox.Location = New System.Drawing.Point(522, 246)
        Me.DM_Liturgy_GospelTextBox.Name = "DM_Liturgy_GospelTextBox"
        Me.DM_Liturgy_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_Liturgy_GospelTextBox.TabIndex = 27
        Me.DM_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Liturgy Gospel", True))
        '
        'DM_HirmosTextBox
        '
        Me.DM_HirmosTextBox.Location = New System.Drawing.Point(6, 272)
        Me.DM_HirmosTextBox.Name = "DM_HirmosTextBox"
        Me.DM_HirmosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_HirmosTextBox.TabIndex = 28
        Me.DM_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Hirmos", True))
        '
        'DM_KinonikonTextBox
        '
        Me.DM_KinonikonTextBox.Location = New System.Drawing.Point(264, 272)
        Me.DM_KinonikonTextBox.Name = "DM_KinonikonTextBox"
        Me.DM_KinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_KinonikonTextBox.TabIndex = 29
        Me.DM_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Kinonikon", True))
        '
        'DM_ApolysisTextBox
        '
        Me.DM_ApolysisTextBox.Location = New System.Drawing.Point(522, 272)
        Me.DM_ApolysisTextBox.Name = "DM_ApolysisTextBox"
        Me.DM_ApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_ApolysisTextBox.TabIndex = 30
        Me.DM_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Apolysis", True))
        '
        'DM_Field1TextBox
        '
        Me.DM_Field1TextBox.Location = New System.Drawing.Point(6, 298)
        Me.DM_Field1TextBox.Name = "DM_Field1TextBox"
        Me.DM_Field1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_Field1TextBox.TabIndex = 31
        Me.DM_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Field1", True))
        '
        'DM_Field2TextBox
        '
        Me.DM_Field2TextBox.Location = New System.Drawing.Point(264, 298)
        Me.DM_Field2TextBox.Name = "DM_Field2TextBox"
        Me.DM_Field2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_Field2TextBox.TabIndex = 32
        Me.DM_Field2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Field2", True))
        '
        'DM_Field3TextBox
        '
        Me.DM_Field3TextBox.Location = New System.Drawing.Point(522, 298)
        Me.DM_Field3TextBox.Name = "DM_Field3TextBox"
        Me.DM_Field3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DM_Field3TextBox.TabIndex = 33
        Me.DM_Field3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Field3", True))
        '
        'M_IndexTextBox
        '
        Me.M_IndexTextBox.Location = New System.Drawing.Point(6, 324)
        Me.M_IndexTextBox.Name = "M_IndexTextBox"
        Me.M_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_IndexTextBox.TabIndex = 34
        Me.M_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Index", True))
        '
        'M_ReferenceTextBox
        '
        Me.M_ReferenceTextBox.Location = New System.Drawing.Point(264, 324)
        Me.M_ReferenceTextBox.Name = "M_ReferenceTextBox"
        Me.M_ReferenceTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_ReferenceTextBox.TabIndex = 35
        Me.M_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Reference", True))
        '
        'M_Orthros_GospelTextBox
        '
        Me.M_Orthros_GospelTextBox.Location = New System.Drawing.Point(522, 324)
        Me.M_Orthros_GospelTextBox.Name = "M_Orthros_GospelTextBox"
        Me.M_Orthros_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_Orthros_GospelTextBox.TabIndex = 36
        Me.M_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Orthros Gospel", True))
        '
        'M_Liturgy_TypeTextBox
        '
        Me.M_Liturgy_TypeTextBox.Location = New System.Drawing.Point(6, 350)
        Me.M_Liturgy_TypeTextBox.Name = "M_Liturgy_TypeTextBox"
        Me.M_Liturgy_TypeTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_Liturgy_TypeTextBox.TabIndex = 37
        Me.M_Liturgy_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Liturgy Type", True))
        '
        'M_AntiphonsTextBox
        '
        Me.M_AntiphonsTextBox.Location = New System.Drawing.Point(264, 350)
        Me.M_AntiphonsTextBox.Name = "M_AntiphonsTextBox"
        Me.M_AntiphonsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_AntiphonsTextBox.TabIndex = 38
        Me.M_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Antiphons", True))
        '
        'M_IsozikonTextBox
        '
        Me.M_IsozikonTextBox.Location = New System.Drawing.Point(522, 350)
        Me.M_IsozikonTextBox.Name = "M_IsozikonTextBox"
        Me.M_IsozikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_IsozikonTextBox.TabIndex = 39
        Me.M_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Isozikon", True))
        '
        'M_Troparion1TextBox
        '
        Me.M_Troparion1TextBox.Location = New System.Drawing.Point(6, 376)
        Me.M_Troparion1TextBox.Name = "M_Troparion1TextBox"
        Me.M_Troparion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_Troparion1TextBox.TabIndex = 40
        Me.M_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Troparion1", True))
        '
        'M_Troparion2TextBox
        '
        Me.M_Troparion2TextBox.Location = New System.Drawing.Point(264, 376)
        Me.M_Troparion2TextBox.Name = "M_Troparion2TextBox"
        Me.M_Troparion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_Troparion2TextBox.TabIndex = 41
        Me.M_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Troparion2", True))
        '
        'M_Troparion3TextBox
        '
        Me.M_Troparion3TextBox.Location = New System.Drawing.Point(522, 376)
        Me.M_Troparion3TextBox.Name = "M_Troparion3TextBox"
        Me.M_Troparion3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_Troparion3TextBox.TabIndex = 42
        Me.M_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Troparion3", True))
        '
        'M_Kondakion1TextBox
        '
        Me.M_Kondakion1TextBox.Location = New System.Drawing.Point(6, 402)
        Me.M_Kondakion1TextBox.Name = "M_Kondakion1TextBox"
        Me.M_Kondakion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_Kondakion1TextBox.TabIndex = 43
        Me.M_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Kondakion1", True))
        '
        'M_Kondakion2TextBox
        '
        Me.M_Kondakion2TextBox.Location = New System.Drawing.Point(264, 402)
        Me.M_Kondakion2TextBox.Name = "M_Kondakion2TextBox"
        Me.M_Kondakion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_Kondakion2TextBox.TabIndex = 44
        Me.M_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Kondakion2", True))
        '
        'M_TrisagionTextBox
        '
        Me.M_TrisagionTextBox.Location = New System.Drawing.Point(522, 402)
        Me.M_TrisagionTextBox.Name = "M_TrisagionTextBox"
        Me.M_TrisagionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_TrisagionTextBox.TabIndex = 45
        Me.M_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Trisagion", True))
        '
        'M_Liturgy_EpistleTextBox
        '
        Me.M_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(6, 428)
        Me.M_Liturgy_EpistleTextBox.Name = "M_Liturgy_EpistleTextBox"
        Me.M_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_Liturgy_EpistleTextBox.TabIndex = 46
        Me.M_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Liturgy Epistle", True))
        '
        'M_Liturgy_GospelTextBox
        '
        Me.M_Liturgy_GospelTextBox.Location = New System.Drawing.Point(264, 428)
        Me.M_Liturgy_GospelTextBox.Name = "M_Liturgy_GospelTextBox"
        Me.M_Liturgy_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_Liturgy_GospelTextBox.TabIndex = 47
        Me.M_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Liturgy Gospel", True))
        '
        'M_HirmosTextBox
        '
        Me.M_HirmosTextBox.Location = New System.Drawing.Point(522, 428)
        Me.M_HirmosTextBox.Name = "M_HirmosTextBox"
        Me.M_HirmosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_HirmosTextBox.TabIndex = 48
        Me.M_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Hirmos", True))
        '
        'M_KinonikonTextBox
        '
        Me.M_KinonikonTextBox.Location = New System.Drawing.Point(6, 454)
        Me.M_KinonikonTextBox.Name = "M_KinonikonTextBox"
        Me.M_KinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_KinonikonTextBox.TabIndex = 49
        Me.M_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Kinonikon", True))
        '
        'M_Post_CommunionTextBox
        '
        Me.M_Post_CommunionTextBox.Location = New System.Drawing.Point(264, 454)
        Me.M_Post_CommunionTextBox.Name = "M_Post_CommunionTextBox"
        Me.M_Post_CommunionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_Post_CommunionTextBox.TabIndex = 50
        Me.M_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Post Communion", True))
        '
        'M_ApolysisTextBox
        '
        Me.M_ApolysisTextBox.Location = New System.Drawing.Point(522, 454)
        Me.M_ApolysisTextBox.Name = "M_ApolysisTextBox"
        Me.M_ApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_ApolysisTextBox.TabIndex = 51
        Me.M_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Apolysis", True))
        '
        'M_Special_BlessingsTextBox
        '
        Me.M_Special_BlessingsTextBox.Location = New System.Drawing.Point(6, 480)
        Me.M_Special_BlessingsTextBox.Name = "M_Special_BlessingsTextBox"
        Me.M_Special_BlessingsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.M_Special_BlessingsTextBox.TabIndex = 52
        Me.M_Special_BlessingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Special Blessings", True))
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TriodionCross)
        Me.TabPage2.Controls.Add(Me.TvIndexTextBox)
        Me.TabPage2.Controls.Add(Me.TvReading1TextBox)
        Me.TabPage2.Controls.Add(Me.TvReading2TextBox)
        Me.TabPage2.Controls.Add(Me.TvReading3TextBox)
        Me.TabPage2.Controls.Add(Me.TvReading4TextBox)
        Me.TabPage2.Controls.Add(Me.TvReading5TextBox)
        Me.TabPage2.Controls.Add(Me.TvReading6TextBox)
        Me.TabPage2.Controls.Add(Me.TvReading7TextBox)
        Me.TabPage2.Controls.Add(Me.TvReading8TextBox)
        Me.TabPage2.Controls.Add(Me.TvReading9TextBox)
        Me.TabPage2.Controls.Add(Me.Dt_IndexTextBox)
        Me.TabPage2.Controls.Add(Me.Dt_AntiphonsTextBox)
        Me.TabPage2.Controls.Add(Me.Dt_IsozikonTextBox)
        Me.TabPage2.Controls.Add(Me.Dt_Troparion1TextBox)
        Me.TabPage2.Controls.Add(Me.Dt_Troparion2TextBox)
        Me.TabPage2.Controls.Add(Me.Dt_Troparion3TextBox)
        Me.TabPage2.Controls.Add(Me.Dt_Kondakion1TextBox)
        Me.TabPage2.Controls.Add(Me.Dt_Kondakion2TextBox)
        Me.TabPage2.Controls.Add(Me.Dt_TrisagionTextBox)
        Me.TabPage2.Controls.Add(Me.Dt_Liturgy_EpistleTextBox)
        Me.TabPage2.Controls.Add(Me.Dt_Liturgy_GospelTextBox)
        Me.TabPage2.Controls.Add(Me.Dt_HirmosTextBox)
        Me.TabPage2.Controls.Add(Me.Dt_KinonikonTextBox)
        Me.TabPage2.Controls.Add(Me.Dt_ApolysisTextBox)
        Me.TabPage2.Controls.Add(Me.Dt_Field1TextBox)
        Me.TabPage2.Controls.Add(Me.Dt_Field2TextBox)
        Me.TabPage2.Controls.Add(Me.Dt_Field3TextBox)
        Me.TabPage2.Controls.Add(Me.T_IndexTextBox)
        Me.TabPage2.Controls.Add(Me.T_ReferenceTextBox)
        Me.TabPage2.Controls.Add(Me.T_Orthros_GospelTextBox)
        Me.TabPage2.Controls.Add(Me.T_Liturgy_TypeTextBox)
        Me.TabPage2.Controls.Add(Me.T_AntiphonsTextBox)
        Me.TabPage2.Controls.Add(Me.T_IsozikonTextBox)
        Me.TabPage2.Controls.Add(Me.T_Troparion1TextBox)
        Me.TabPage2.Controls.Add(Me.T_Troparion2TextBox)
        Me.TabPage2.Controls.Add(Me.T_Troparion3TextBox)
        Me.TabPage2.Controls.Add(Me.T_Kondakion1TextBox)
        Me.TabPage2.Controls.Add(Me.T_Kondakion2TextBox)
        Me.TabPage2.Controls.Add(Me.T_TrisagionTextBox)
        Me.TabPage2.Controls.Add(Me.T_Liturgy_EpistleTextBox)
        Me.TabPage2.Controls.Add(Me.T_Liturgy_GospelTextBox)
        Me.TabPage2.Controls.Add(Me.T_HirmosTextBox)
        Me.TabPage2.Controls.Add(Me.T_KinonikonTextBox)
        Me.TabPage2.Controls.Add(Me.T_Post_CommunionTextBox)
        Me.TabPage2.Controls.Add(Me.T_ApolysisTextBox)
        Me.TabPage2.Controls.Add(Me.T_Special_BlessingsTextBox)
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(792, 790)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "PAGE 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TriodionCross
        '
        Me.TriodionCross.Location = New System.Drawing.Point(6, 6)
        Me.TriodionCross.Name = "TriodionCross"
        Me.TriodionCross.Size = New System.Drawing.Size(250, 22)
        Me.TriodionCross.TabIndex = 0
        '
        'TvIndexTextBox
        '
        Me.TvIndexTextBox.Location = New System.Drawing.Point(264, 6)
        Me.TvIndexTextBox.Name = "TvIndexTextBox"
        Me.TvIndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.TvIndexTextBox.TabIndex = 1
        Me.TvIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvIndex", True))
        '
        'TvReading1TextBox
        '
        Me.TvReading1TextBox.Location = New System.Drawing.Point(522, 6)
        Me.TvReading1TextBox.Name = "TvReading1TextBox"
        Me.TvReading1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.TvReading1TextBox.TabIndex = 2
        Me.TvReading1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading1", True))
        '
        'TvReading2TextBox
        '
        Me.TvReading2TextBox.Location = New System.Drawing.Point(6, 32)
        Me.TvReading2TextBox.Name = "TvReading2TextBox"
        Me.TvReading2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.TvReading2TextBox.TabIndex = 3
        Me.TvReading2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading2", True))
        '
        'TvReading3TextBox
        '
        Me.TvReading3TextBox.Location = New System.Drawing.Point(264, 32)
        Me.TvReading3TextBox.Name = "TvReading3TextBox"
        Me.TvReading3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.TvReading3TextBox.TabIndex = 4
        Me.TvReading3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading3", True))
        '
        'TvReading4TextBox
        '
        Me.TvReading4TextBox.Location = New System.Drawing.Point(522, 32)
        Me.TvReading4TextBox.Name = "TvReading4TextBox"
        Me.TvReading4TextBox.Size = New System.Drawing.Size(250, 22)
        Me.TvReading4TextBox.TabIndex = 5
        Me.TvReading4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading4", True))
        '
        'TvReading5TextBox
        '
        Me.TvReading5TextBox.Location = New System.Drawing.Point(6, 58)
        Me.TvReading5TextBox.Name = "TvReading5TextBox"
        Me.TvReading5TextBox.Size = New System.Drawing.Size(250, 22)
        Me.TvReading5TextBox.TabIndex = 6
        Me.TvReading5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading5", True))
        '
        'TvReading6TextBox
        '
        Me.TvReading6TextBox.Location = New System.Drawing.Point(264, 58)
        Me.TvReading6TextBox.Name = "TvReading6TextBox"
        Me.TvReading6TextBox.Size = New System.Drawing.Size(250, 22)
        Me.TvReading6TextBox.TabIndex = 7
        Me.TvReading6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading6", True))
        '
        'TvReading7TextBox
        '
        Me.TvReading7TextBox.Location = New System.Drawing.Point(522, 58)
        Me.TvReading7TextBox.Name = "TvReading7TextBox"
        Me.TvReading7TextBox.Size = New System.Drawing.Size(250, 22)
        Me.TvReading7TextBox.TabIndex = 8
        Me.TvReading7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading7", True))
        '
        'TvReading8TextBox
        '
        Me.TvReading8TextBox.Location = New System.Drawing.Point(6, 84)
        Me.TvReading8TextBox.Name = "TvReading8TextBox"
        Me.TvReading8TextBox.Size = New System.Drawing.Size(250, 22)
        Me.TvReading8TextBox.TabIndex = 9
        Me.TvReading8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading8", True))
        '
        'TvReading9TextBox
        '
        Me.TvReading9TextBox.Location = New System.Drawing.Point(264, 84)
        Me.TvReading9TextBox.Name = "TvReading9TextBox"
        Me.TvReading9TextBox.Size = New System.Drawing.Size(250, 22)
        Me.TvReading9TextBox.TabIndex = 10
        Me.TvReading9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading9", True))
        '
        'Dt_IndexTextBox
        '
        Me.Dt_IndexTextBox.Location = New System.Drawing.Point(522, 84)
        Me.Dt_IndexTextBox.Name = "Dt_IndexTextBox"
        Me.Dt_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_IndexTextBox.TabIndex = 11
        Me.Dt_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Index", True))
        '
        'Dt_AntiphonsTextBox
        '
        Me.Dt_AntiphonsTextBox.Location = New System.Drawing.Point(6, 110)
        Me.Dt_AntiphonsTextBox.Name = "Dt_AntiphonsTextBox"
        Me.Dt_AntiphonsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_AntiphonsTextBox.TabIndex = 12
        Me.Dt_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Antiphons", True))
        '
        'Dt_IsozikonTextBox
        '
        Me.Dt_IsozikonTextBox.Location = New System.Drawing.Point(264, 110)
        Me.Dt_IsozikonTextBox.Name = "Dt_IsozikonTextBox"
        Me.Dt_IsozikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_IsozikonTextBox.TabIndex = 13
        Me.Dt_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Isozikon", True))
        '
        'Dt_Troparion1TextBox
        '
        Me.Dt_Troparion1TextBox.Location = New System.Drawing.Point(522, 110)
        Me.Dt_Troparion1TextBox.Name = "Dt_Troparion1TextBox"
        Me.Dt_Troparion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_Troparion1TextBox.TabIndex = 14
        Me.Dt_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Troparion1", True))
        '
        'Dt_Troparion2TextBox
        '
        Me.Dt_Troparion2TextBox.Location = New System.Drawing.Point(6, 136)
        Me.Dt_Troparion2TextBox.Name = "Dt_Troparion2TextBox"
        Me.Dt_Troparion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_Troparion2TextBox.TabIndex = 15
        Me.Dt_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Troparion2", True))
        '
        'Dt_Troparion3TextBox
        '
        Me.Dt_Troparion3TextBox.Location = New System.Drawing.Point(264, 136)
        Me.Dt_Troparion3TextBox.Name = "Dt_Troparion3TextBox"
        Me.Dt_Troparion3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_Troparion3TextBox.TabIndex = 16
        Me.Dt_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Troparion3", True))
        '
        'Dt_Kondakion1TextBox
        '
        Me.Dt_Kondakion1TextBox.Location = New System.Drawing.Point(522, 136)
        Me.Dt_Kondakion1TextBox.Name = "Dt_Kondakion1TextBox"
        Me.Dt_Kondakion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_Kondakion1TextBox.TabIndex = 17
        Me.Dt_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Kondakion1", True))
        '
        'Dt_Kondakion2TextBox
        '
        Me.Dt_Kondakion2TextBox.Location = New System.Drawing.Point(6, 162)
        Me.Dt_Kondakion2TextBox.Name = "Dt_Kondakion2TextBox"
        Me.Dt_Kondakion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_Kondakion2TextBox.TabIndex = 18
        Me.Dt_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Kondakion2", True))
        '
        'Dt_TrisagionTextBox
        '
        Me.Dt_TrisagionTextBox.Location = New System.Drawing.Point(264, 162)
        Me.Dt_TrisagionTextBox.Name = "Dt_TrisagionTextBox"
        Me.Dt_TrisagionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_TrisagionTextBox.TabIndex = 19
        Me.Dt_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Trisagion", True))
        '
        'Dt_Liturgy_EpistleTextBox
        '
        Me.Dt_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(522, 162)
        Me.Dt_Liturgy_EpistleTextBox.Name = "Dt_Liturgy_EpistleTextBox"
        Me.Dt_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_Liturgy_EpistleTextBox.TabIndex = 20
        Me.Dt_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Liturgy Epistle", True))
        '
        'Dt_Liturgy_GospelTextBox
        '
        Me.Dt_Liturgy_GospelTextBox.Location = New System.Drawing.Point(6, 188)
        Me.Dt_Liturgy_GospelTextBox.Name = "Dt_Liturgy_GospelTextBox"
        Me.Dt_Liturgy_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_Liturgy_GospelTextBox.TabIndex = 21
        Me.Dt_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Liturgy Gospel", True))
        '
        'Dt_HirmosTextBox
        '
        Me.Dt_HirmosTextBox.Location = New System.Drawing.Point(264, 188)
        Me.Dt_HirmosTextBox.Name = "Dt_HirmosTextBox"
        Me.Dt_HirmosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_HirmosTextBox.TabIndex = 22
        Me.Dt_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Hirmos", True))
        '
        'Dt_KinonikonTextBox
        '
        Me.Dt_KinonikonTextBox.Location = New System.Drawing.Point(522, 188)
        Me.Dt_KinonikonTextBox.Name = "Dt_KinonikonTextBox"
        Me.Dt_KinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_KinonikonTextBox.TabIndex = 23
        Me.Dt_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Kinonikon", True))
        '
        'Dt_ApolysisTextBox
        '
        Me.Dt_ApolysisTextBox.Location = New System.Drawing.Point(6, 214)
        Me.Dt_ApolysisTextBox.Name = "Dt_ApolysisTextBox"
        Me.Dt_ApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_ApolysisTextBox.TabIndex = 24
        Me.Dt_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Apolysis", True))
        '
        'Dt_Field1TextBox
        '
        Me.Dt_Field1TextBox.Location = New System.Drawing.Point(264, 214)
        Me.Dt_Field1TextBox.Name = "Dt_Field1TextBox"
        Me.Dt_Field1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_Field1TextBox.TabIndex = 25
        Me.Dt_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Field1", True))
        '
        'Dt_Field2TextBox
        '
        Me.Dt_Field2TextBox.Location = New System.Drawing.Point(522, 214)
        Me.Dt_Field2TextBox.Name = "Dt_Field2TextBox"
        Me.Dt_Field2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_Field2TextBox.TabIndex = 26
        Me.Dt_Field2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Field2", True))
        '
        'Dt_Field3TextBox
        '
        Me.Dt_Field3TextBox.Location = New System.Drawing.Point(6, 240)
        Me.Dt_Field3TextBox.Name = "Dt_Field3TextBox"
        Me.Dt_Field3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Dt_Field3TextBox.TabIndex = 27
        Me.Dt_Field3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Field3", True))
        '
        'T_IndexTextBox
        '
        Me.T_IndexTextBox.Location = New System.Drawing.Point(264, 240)
        Me.T_IndexTextBox.Name = "T_IndexTextBox"
        Me.T_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_IndexTextBox.TabIndex = 28
        Me.T_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Index", True))
        '
        'T_ReferenceTextBox
        '
        Me.T_ReferenceTextBox.Location = New System.Drawing.Point(522, 240)
        Me.T_ReferenceTextBox.Name = "T_ReferenceTextBox"
        Me.T_ReferenceTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_ReferenceTextBox.TabIndex = 29
        Me.T_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Reference", True))
        '
        'T_Orthros_GospelTextBox
        '
        Me.T_Orthros_GospelTextBox.Location = New System.Drawing.Point(6, 266)
        Me.T_Orthros_GospelTextBox.Name = "T_Orthros_GospelTextBox"
        Me.T_Orthros_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_Orthros_GospelTextBox.TabIndex = 30
        Me.T_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Orthros Gospel", True))
        '
        'T_Liturgy_TypeTextBox
        '
        Me.T_Liturgy_TypeTextBox.Location = New System.Drawing.Point(264, 266)
        Me.T_Liturgy_TypeTextBox.Name = "T_Liturgy_TypeTextBox"
        Me.T_Liturgy_TypeTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_Liturgy_TypeTextBox.TabIndex = 31
        Me.T_Liturgy_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Liturgy Type", True))
        '
        'T_AntiphonsTextBox
        '
        Me.T_AntiphonsTextBox.Location = New System.Drawing.Point(522, 266)
        Me.T_AntiphonsTextBox.Name = "T_AntiphonsTextBox"
        Me.T_AntiphonsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_AntiphonsTextBox.TabIndex = 32
        Me.T_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Antiphons", True))
        '
        'T_IsozikonTextBox
        '
        Me.T_IsozikonTextBox.Location = New System.Drawing.Point(6, 292)
        Me.T_IsozikonTextBox.Name = "T_IsozikonTextBox"
        Me.T_IsozikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_IsozikonTextBox.TabIndex = 33
        Me.T_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Isozikon", True))
        '
        'T_Troparion1TextBox
        '
        Me.T_Troparion1TextBox.Location = New System.Drawing.Point(264, 292)
        Me.T_Troparion1TextBox.Name = "T_Troparion1TextBox"
        Me.T_Troparion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_Troparion1TextBox.TabIndex = 34
        Me.T_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Troparion1", True))
        '
        'T_Troparion2TextBox
        '
        Me.T_Troparion2TextBox.Location = New System.Drawing.Point(522, 292)
        Me.T_Troparion2TextBox.Name = "T_Troparion2TextBox"
        Me.T_Troparion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_Troparion2TextBox.TabIndex = 35
        Me.T_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Troparion2", True))
        '
        'T_Troparion3TextBox
        '
        Me.T_Troparion3TextBox.Location = New System.Drawing.Point(6, 318)
        Me.T_Troparion3TextBox.Name = "T_Troparion3TextBox"
        Me.T_Troparion3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_Troparion3TextBox.TabIndex = 36
        Me.T_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Troparion3", True))
        '
        'T_Kondakion1TextBox
        '
        Me.T_Kondakion1TextBox.Location = New System.Drawing.Point(264, 318)
        Me.T_Kondakion1TextBox.Name = "T_Kondakion1TextBox"
        Me.T_Kondakion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_Kondakion1TextBox.TabIndex = 37
        Me.T_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Kondakion1", True))
        '
        'T_Kondakion2TextBox
        '
        Me.T_Kondakion2TextBox.Location = New System.Drawing.Point(522, 318)
        Me.T_Kondakion2TextBox.Name = "T_Kondakion2TextBox"
        Me.T_Kondakion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_Kondakion2TextBox.TabIndex = 38
        Me.T_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Kondakion2", True))
        '
        'T_TrisagionTextBox
        '
        Me.T_TrisagionTextBox.Location = New System.Drawing.Point(6, 344)
        Me.T_TrisagionTextBox.Name = "T_TrisagionTextBox"
        Me.T_TrisagionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_TrisagionTextBox.TabIndex = 39
        Me.T_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Trisagion", True))
        '
        'T_Liturgy_EpistleTextBox
        '
        Me.T_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(264, 344)
        Me.T_Liturgy_EpistleTextBox.Name = "T_Liturgy_EpistleTextBox"
        Me.T_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_Liturgy_EpistleTextBox.TabIndex = 40
        Me.T_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Liturgy Epistle", True))
        '
        'T_Liturgy_GospelTextBox
        '
        Me.T_Liturgy_GospelTextBox.Location = New System.Drawing.Point(522, 344)
        Me.T_Liturgy_GospelTextBox.Name = "T_Liturgy_GospelTextBox"
        Me.T_Liturgy_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_Liturgy_GospelTextBox.TabIndex = 41
        Me.T_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Liturgy Gospel", True))
        '
        'T_HirmosTextBox
        '
        Me.T_HirmosTextBox.Location = New System.Drawing.Point(6, 370)
        Me.T_HirmosTextBox.Name = "T_HirmosTextBox"
        Me.T_HirmosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_HirmosTextBox.TabIndex = 42
        Me.T_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Hirmos", True))
        '
        'T_KinonikonTextBox
        '
        Me.T_KinonikonTextBox.Location = New System.Drawing.Point(264, 370)
        Me.T_KinonikonTextBox.Name = "T_KinonikonTextBox"
        Me.T_KinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_KinonikonTextBox.TabIndex = 43
        Me.T_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Kinonikon", True))
        '
        'T_Post_CommunionTextBox
        '
        Me.T_Post_CommunionTextBox.Location = New System.Drawing.Point(522, 370)
        Me.T_Post_CommunionTextBox.Name = "T_Post_CommunionTextBox"
        Me.T_Post_CommunionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_Post_CommunionTextBox.TabIndex = 44
        Me.T_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Post Communion", True))
        '
        'T_ApolysisTextBox
        '
        Me.T_ApolysisTextBox.Location = New System.Drawing.Point(6, 396)
        Me.T_ApolysisTextBox.Name = "T_ApolysisTextBox"
        Me.T_ApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_ApolysisTextBox.TabIndex = 45
        Me.T_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Apolysis", True))
        '
        'T_Special_BlessingsTextBox
        '
        Me.T_Special_BlessingsTextBox.Location = New System.Drawing.Point(264, 396)
        Me.T_Special_BlessingsTextBox.Name = "T_Special_BlessingsTextBox"
        Me.T_Special_BlessingsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.T_Special_BlessingsTextBox.TabIndex = 46
        Me.T_Special_BlessingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Special Blessings", True))
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.AC_IndexTextBox)
        Me.TabPage3.Controls.Add(Me.AC_ReferenceTextBox)
        Me.TabPage3.Controls.Add(Me.AC_Short_NameTextBox)
        Me.TabPage3.Controls.Add(Me.AC_DescriptionTextBox)
        Me.TabPage3.Controls.Add(Me.AC_Liturgy_GospelTextBox)
        Me.TabPage3.Controls.Add(Me.AC_Gospel_TextTextBox)
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(792, 790)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "PAGE 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'AC_IndexTextBox
        '
        Me.AC_IndexTextBox.Location = New System.Drawing.Point(6, 6)
        Me.AC_IndexTextBox.Name = "AC_IndexTextBox"
        Me.AC_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.AC_IndexTextBox.TabIndex = 0
        Me.AC_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Index", True))
        '
        'AC_ReferenceTextBox
        '
        Me.AC_ReferenceTextBox.Location = New System.Drawing.Point(264, 6)
        Me.AC_ReferenceTextBox.Name = "AC_ReferenceTextBox"
        Me.AC_ReferenceTextBox.Size = New System.Drawing.Size(250, 22)
        Me.AC_ReferenceTextBox.TabIndex = 1
        Me.AC_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Reference", True))
        '
        'AC_Short_NameTextBox
        '
        Me.AC_Short_NameTextBox.Location = New System.Drawing.Point(522, 6)
        Me.AC_Short_NameTextBox.Name = "AC_Short_NameTextBox"
        Me.AC_Short_NameTextBox.Size = New System.Drawing.Size(250, 22)
        Me.AC_Short_NameTextBox.TabIndex = 2
        Me.AC_Short_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Short Name", True))
        '
        'AC_DescriptionTextBox
        '
        Me.AC_DescriptionTextBox.Location = New System.Drawing.Point(6, 32)
        Me.AC_DescriptionTextBox.Name = "AC_DescriptionTextBox"
        Me.AC_DescriptionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.AC_DescriptionTextBox.TabIndex = 3
        Me.AC_DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Description", True))
        '
        'AC_Liturgy_GospelTextBox
        '
        Me.AC_Liturgy_GospelTextBox.Location = New System.Drawing.Point(264, 32)
        Me.AC_Liturgy_GospelTextBox.Name = "AC_Liturgy_GospelTextBox"
        Me.AC_Liturgy_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.AC_Liturgy_GospelTextBox.TabIndex = 4
        Me.AC_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Liturgy Gospel", True))
        '
        'AC_Gospel_TextTextBox
        '
        Me.AC_Gospel_TextTextBox.Location = New System.Drawing.Point(522, 32)
        Me.AC_Gospel_TextTextBox.Name = "AC_Gospel_TextTextBox"
        Me.AC_Gospel_TextTextBox.Size = New System.Drawing.Size(250, 22)
        Me.AC_Gospel_TextTextBox.TabIndex = 5
        Me.AC_Gospel_TextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Gospel_Text", True))
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SSnIndexTextBox)
        Me.TabPage4.Controls.Add(Me.SSnReading1TextBox)
        Me.TabPage4.Controls.Add(Me.SSnReading2TextBox)
        Me.TabPage4.Controls.Add(Me.SSnReading3TextBox)
        Me.TabPage4.Controls.Add(Me.SSnReading4TextBox)
        Me.TabPage4.Controls.Add(Me.SSnReading5TextBox)
        Me.TabPage4.Controls.Add(Me.SSnReading6TextBox)
        Me.TabPage4.Controls.Add(Me.SSnReading7TextBox)
        Me.TabPage4.Controls.Add(Me.SSnReading8TextBox)
        Me.TabPage4.Controls.Add(Me.SSnReading9TextBox)
        Me.TabPage4.Controls.Add(Me.DSS_IndexTextBox)
        Me.TabPage4.Controls.Add(Me.DSS_AntiphonsTextBox)
        Me.TabPage4.Controls.Add(Me.DSS_IsozikonTextBox)
        Me.TabPage4.Controls.Add(Me.DSS_Troparion1TextBox)
        Me.TabPage4.Controls.Add(Me.DSS_Troparion2TextBox)
        Me.TabPage4.Controls.Add(Me.DSS_Troparion3TextBox)
        Me.TabPage4.Controls.Add(Me.DSS_Kondakion1TextBox)
        Me.TabPage4.Controls.Add(Me.DSS_Kondakion2TextBox)
        Me.TabPage4.Controls.Add(Me.DSS_TrisagionTextBox)
        Me.TabPage4.Controls.Add(Me.DSS_Liturgy_EpistleTextBox)
        Me.TabPage4.Controls.Add(Me.DSS_Liturgy_GospelTextBox)
        Me.TabPage4.Controls.Add(Me.DSS_HirmosTextBox)
        Me.TabPage4.Controls.Add(Me.DSS_KinonikonTextBox)
        Me.TabPage4.Controls.Add(Me.DSS_ApolysisTextBox)
        Me.TabPage4.Controls.Add(Me.DSS_Field1TextBox)
        Me.TabPage4.Controls.Add(Me.DSS_Field2TextBox)
        Me.TabPage4.Controls.Add(Me.DSS_Field3TextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_IndexTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_ReferenceTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_Orthros_GospelTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_Liturgy_TypeTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_AntiphonsTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_IsozikonTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_Troparion1TextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_Troparion2TextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_Troparion3TextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_Kondakion1TextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_Kondakion2TextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_TrisagionTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_Liturgy_EpistleTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_Liturgy_GospelTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_HirmosTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_KinonikonTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_Post_CommunionTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_ApolysisTextBox)
        Me.TabPage4.Controls.Add(Me.SSUN_Special_BlessingsTextBox)
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(792, 790)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "PAGE 4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'SSnIndexTextBox
        '
        Me.SSnIndexTextBox.Location = New System.Drawing.Point(6, 6)
        Me.SSnIndexTextBox.Name = "SSnIndexTextBox"
        Me.SSnIndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSnIndexTextBox.TabIndex = 0
        Me.SSnIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnIndex", True))
        '
        'SSnReading1TextBox
        '
        Me.SSnReading1TextBox.Location = New System.Drawing.Point(264, 6)
        Me.SSnReading1TextBox.Name = "SSnReading1TextBox"
        Me.SSnReading1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSnReading1TextBox.TabIndex = 1
        Me.SSnReading1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading1", True))
        '
        'SSnReading2TextBox
        '
        Me.SSnReading2TextBox.Location = New System.Drawing.Point(522, 6)
        Me.SSnReading2TextBox.Name = "SSnReading2TextBox"
        Me.SSnReading2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSnReading2TextBox.TabIndex = 2
        Me.SSnReading2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading2", True))
        '
        'SSnReading3TextBox
        '
        Me.SSnReading3TextBox.Location = New System.Drawing.Point(6, 32)
        Me.SSnReading3TextBox.Name = "SSnReading3TextBox"
        Me.SSnReading3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSnReading3TextBox.TabIndex = 3
        Me.SSnReading3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading3", True))
        '
        'SSnReading4TextBox
        '
        Me.SSnReading4TextBox.Location = New System.Drawing.Point(264, 32)
        Me.SSnReading4TextBox.Name = "SSnReading4TextBox"
        Me.SSnReading4TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSnReading4TextBox.TabIndex = 4
        Me.SSnReading4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading4", True))
        '
        'SSnReading5TextBox
        '
        Me.SSnReading5TextBox.Location = New System.Drawing.Point(522, 32)
        Me.SSnReading5TextBox.Name = "SSnReading5TextBox"
        Me.SSnReading5TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSnReading5TextBox.TabIndex = 5
        Me.SSnReading5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading5", True))
        '
        'SSnReading6TextBox
        '
        Me.SSnReading6TextBox.Location = New System.Drawing.Point(6, 58)
        Me.SSnReading6TextBox.Name = "SSnReading6TextBox"
        Me.SSnReading6TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSnReading6TextBox.TabIndex = 6
        Me.SSnReading6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading6", True))
        '
        'SSnReading7TextBox
        '
        Me.SSnReading7TextBox.Location = New System.Drawing.Point(264, 58)
        Me.SSnReading7TextBox.Name = "SSnReading7TextBox"
        Me.SSnReading7TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSnReading7TextBox.TabIndex = 7
        Me.SSnReading7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading7", True))
        '
        'SSnReading8TextBox
        '
        Me.SSnReading8TextBox.Location = New System.Drawing.Point(522, 58)
        Me.SSnReading8TextBox.Name = "SSnReading8TextBox"
        Me.SSnReading8TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSnReading8TextBox.TabIndex = 8
        Me.SSnReading8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading8", True))
        '
        'SSnReading9TextBox
        '
        Me.SSnReading9TextBox.Location = New System.Drawing.Point(6, 84)
        Me.SSnReading9TextBox.Name = "SSnReading9TextBox"
        Me.SSnReading9TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSnReading9TextBox.TabIndex = 9
        Me.SSnReading9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading9", True))
        '
        'DSS_IndexTextBox
        '
        Me.DSS_IndexTextBox.Location = New System.Drawing.Point(264, 84)
        Me.DSS_IndexTextBox.Name = "DSS_IndexTextBox"
        Me.DSS_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_IndexTextBox.TabIndex = 10
        Me.DSS_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Index", True))
        '
        'DSS_AntiphonsTextBox
        '
        Me.DSS_AntiphonsTextBox.Location = New System.Drawing.Point(522, 84)
        Me.DSS_AntiphonsTextBox.Name = "DSS_AntiphonsTextBox"
        Me.DSS_AntiphonsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_AntiphonsTextBox.TabIndex = 11
        Me.DSS_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Antiphons", True))
        '
        'DSS_IsozikonTextBox
        '
        Me.DSS_IsozikonTextBox.Location = New System.Drawing.Point(6, 110)
        Me.DSS_IsozikonTextBox.Name = "DSS_IsozikonTextBox"
        Me.DSS_IsozikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_IsozikonTextBox.TabIndex = 12
        Me.DSS_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Isozikon", True))
        '
        'DSS_Troparion1TextBox
        '
        Me.DSS_Troparion1TextBox.Location = New System.Drawing.Point(264, 110)
        Me.DSS_Troparion1TextBox.Name = "DSS_Troparion1TextBox"
        Me.DSS_Troparion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_Troparion1TextBox.TabIndex = 13
        Me.DSS_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Troparion1", True))
        '
        'DSS_Troparion2TextBox
        '
        Me.DSS_Troparion2TextBox.Location = New System.Drawing.Point(522, 110)
        Me.DSS_Troparion2TextBox.Name = "DSS_Troparion2TextBox"
        Me.DSS_Troparion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_Troparion2TextBox.TabIndex = 14
        Me.DSS_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Troparion2", True))
        '
        'DSS_Troparion3TextBox
        '
        Me.DSS_Troparion3TextBox.Location = New System.Drawing.Point(6, 136)
        Me.DSS_Troparion3TextBox.Name = "DSS_Troparion3TextBox"
        Me.DSS_Troparion3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_Troparion3TextBox.TabIndex = 15
        Me.DSS_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Troparion3", True))
        '
        'DSS_Kondakion1TextBox
        '
        Me.DSS_Kondakion1TextBox.Location = New System.Drawing.Point(264, 136)
        Me.DSS_Kondakion1TextBox.Name = "DSS_Kondakion1TextBox"
        Me.DSS_Kondakion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_Kondakion1TextBox.TabIndex = 16
        Me.DSS_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Kondakion1", True))
        '
        'DSS_Kondakion2TextBox
        '
        Me.DSS_Kondakion2TextBox.Location = New System.Drawing.Point(522, 136)
        Me.DSS_Kondakion2TextBox.Name = "DSS_Kondakion2TextBox"
        Me.DSS_Kondakion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_Kondakion2TextBox.TabIndex = 17
        Me.DSS_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Kondakion2", True))
        '
        'DSS_TrisagionTextBox
        '
        Me.DSS_TrisagionTextBox.Location = New System.Drawing.Point(6, 162)
        Me.DSS_TrisagionTextBox.Name = "DSS_TrisagionTextBox"
        Me.DSS_TrisagionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_TrisagionTextBox.TabIndex = 18
        Me.DSS_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Trisagion", True))
        '
        'DSS_Liturgy_EpistleTextBox
        '
        Me.DSS_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(264, 162)
        Me.DSS_Liturgy_EpistleTextBox.Name = "DSS_Liturgy_EpistleTextBox"
        Me.DSS_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_Liturgy_EpistleTextBox.TabIndex = 19
        Me.DSS_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Liturgy Epistle", True))
        '
        'DSS_Liturgy_GospelTextBox
        '
        Me.DSS_Liturgy_GospelTextBox.Location = New System.Drawing.Point(522, 162)
        Me.DSS_Liturgy_GospelTextBox.Name = "DSS_Liturgy_GospelTextBox"
        Me.DSS_Liturgy_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_Liturgy_GospelTextBox.TabIndex = 20
        Me.DSS_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Liturgy Gospel", True))
        '
        'DSS_HirmosTextBox
        '
        Me.DSS_HirmosTextBox.Location = New System.Drawing.Point(6, 188)
        Me.DSS_HirmosTextBox.Name = "DSS_HirmosTextBox"
        Me.DSS_HirmosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_HirmosTextBox.TabIndex = 21
        Me.DSS_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Hirmos", True))
        '
        'DSS_KinonikonTextBox
        '
        Me.DSS_KinonikonTextBox.Location = New System.Drawing.Point(264, 188)
        Me.DSS_KinonikonTextBox.Name = "DSS_KinonikonTextBox"
        Me.DSS_KinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_KinonikonTextBox.TabIndex = 22
        Me.DSS_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Kinonikon", True))
        '
        'DSS_ApolysisTextBox
        '
        Me.DSS_ApolysisTextBox.Location = New System.Drawing.Point(522, 188)
        Me.DSS_ApolysisTextBox.Name = "DSS_ApolysisTextBox"
        Me.DSS_ApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_ApolysisTextBox.TabIndex = 23
        Me.DSS_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Apolysis", True))
        '
        'DSS_Field1TextBox
        '
        Me.DSS_Field1TextBox.Location = New System.Drawing.Point(6, 214)
        Me.DSS_Field1TextBox.Name = "DSS_Field1TextBox"
        Me.DSS_Field1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_Field1TextBox.TabIndex = 24
        Me.DSS_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Field1", True))
        '
        'DSS_Field2TextBox
        '
        Me.DSS_Field2TextBox.Location = New System.Drawing.Point(264, 214)
        Me.DSS_Field2TextBox.Name = "DSS_Field2TextBox"
        Me.DSS_Field2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_Field2TextBox.TabIndex = 25
        Me.DSS_Field2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Field2", True))
        '
        'DSS_Field3TextBox
        '
        Me.DSS_Field3TextBox.Location = New System.Drawing.Point(522, 214)
        Me.DSS_Field3TextBox.Name = "DSS_Field3TextBox"
        Me.DSS_Field3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSS_Field3TextBox.TabIndex = 26
        Me.DSS_Field3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Field3", True))
        '
        'SSUN_IndexTextBox
        '
        Me.SSUN_IndexTextBox.Location = New System.Drawing.Point(6, 240)
        Me.SSUN_IndexTextBox.Name = "SSUN_IndexTextBox"
        Me.SSUN_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_IndexTextBox.TabIndex = 27
        Me.SSUN_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Index", True))
        '
        'SSUN_ReferenceTextBox
        '
        Me.SSUN_ReferenceTextBox.Location = New System.Drawing.Point(264, 240)
        Me.SSUN_ReferenceTextBox.Name = "SSUN_ReferenceTextBox"
        Me.SSUN_ReferenceTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_ReferenceTextBox.TabIndex = 28
        Me.SSUN_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Reference", True))
        '
        'SSUN_Orthros_GospelTextBox
        '
        Me.SSUN_Orthros_GospelTextBox.Location = New System.Drawing.Point(522, 240)
        Me.SSUN_Orthros_GospelTextBox.Name = "SSUN_Orthros_GospelTextBox"
        Me.SSUN_Orthros_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_Orthros_GospelTextBox.TabIndex = 29
        Me.SSUN_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Orthros Gospel", True))
        '
        'SSUN_Liturgy_TypeTextBox
        '
        Me.SSUN_Liturgy_TypeTextBox.Location = New System.Drawing.Point(6, 266)
        Me.SSUN_Liturgy_TypeTextBox.Name = "SSUN_Liturgy_TypeTextBox"
        Me.SSUN_Liturgy_TypeTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_Liturgy_TypeTextBox.TabIndex = 30
        Me.SSUN_Liturgy_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Liturgy Type", True))
        '
        'SSUN_AntiphonsTextBox
        '
        Me.SSUN_AntiphonsTextBox.Location = New System.Drawing.Point(264, 266)
        Me.SSUN_AntiphonsTextBox.Name = "SSUN_AntiphonsTextBox"
        Me.SSUN_AntiphonsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_AntiphonsTextBox.TabIndex = 31
        Me.SSUN_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Antiphons", True))
        '
        'SSUN_IsozikonTextBox
        '
        Me.SSUN_IsozikonTextBox.Location = New System.Drawing.Point(522, 266)
        Me.SSUN_IsozikonTextBox.Name = "SSUN_IsozikonTextBox"
        Me.SSUN_IsozikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_IsozikonTextBox.TabIndex = 32
        Me.SSUN_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Isozikon", True))
        '
        'SSUN_Troparion1TextBox
        '
        Me.SSUN_Troparion1TextBox.Location = New System.Drawing.Point(6, 292)
        Me.SSUN_Troparion1TextBox.Name = "SSUN_Troparion1TextBox"
        Me.SSUN_Troparion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_Troparion1TextBox.TabIndex = 33
        Me.SSUN_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Troparion1", True))
        '
        'SSUN_Troparion2TextBox
        '
        Me.SSUN_Troparion2TextBox.Location = New System.Drawing.Point(264, 292)
        Me.SSUN_Troparion2TextBox.Name = "SSUN_Troparion2TextBox"
        Me.SSUN_Troparion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_Troparion2TextBox.TabIndex = 34
        Me.SSUN_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Troparion2", True))
        '
        'SSUN_Troparion3TextBox
        '
        Me.SSUN_Troparion3TextBox.Location = New System.Drawing.Point(522, 292)
        Me.SSUN_Troparion3TextBox.Name = "SSUN_Troparion3TextBox"
        Me.SSUN_Troparion3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_Troparion3TextBox.TabIndex = 35
        Me.SSUN_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Troparion3", True))
        '
        'SSUN_Kondakion1TextBox
        '
        Me.SSUN_Kondakion1TextBox.Location = New System.Drawing.Point(6, 318)
        Me.SSUN_Kondakion1TextBox.Name = "SSUN_Kondakion1TextBox"
        Me.SSUN_Kondakion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_Kondakion1TextBox.TabIndex = 36
        Me.SSUN_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Kondakion1", True))
        '
        'SSUN_Kondakion2TextBox
        '
        Me.SSUN_Kondakion2TextBox.Location = New System.Drawing.Point(264, 318)
        Me.SSUN_Kondakion2TextBox.Name = "SSUN_Kondakion2TextBox"
        Me.SSUN_Kondakion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_Kondakion2TextBox.TabIndex = 37
        Me.SSUN_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Kondakion2", True))
        '
        'SSUN_TrisagionTextBox
        '
        Me.SSUN_TrisagionTextBox.Location = New System.Drawing.Point(522, 318)
        Me.SSUN_TrisagionTextBox.Name = "SSUN_TrisagionTextBox"
        Me.SSUN_TrisagionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_TrisagionTextBox.TabIndex = 38
        Me.SSUN_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Trisagion", True))
        '
        'SSUN_Liturgy_EpistleTextBox
        '
        Me.SSUN_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(6, 344)
        Me.SSUN_Liturgy_EpistleTextBox.Name = "SSUN_Liturgy_EpistleTextBox"
        Me.SSUN_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_Liturgy_EpistleTextBox.TabIndex = 39
        Me.SSUN_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Liturgy Epistle", True))
        '
        'SSUN_Liturgy_GospelTextBox
        '
        Me.SSUN_Liturgy_GospelTextBox.Location = New System.Drawing.Point(264, 344)
        Me.SSUN_Liturgy_GospelTextBox.Name = "SSUN_Liturgy_GospelTextBox"
        Me.SSUN_Liturgy_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_Liturgy_GospelTextBox.TabIndex = 40
        Me.SSUN_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Liturgy Gospel", True))
        '
        'SSUN_HirmosTextBox
        '
        Me.SSUN_HirmosTextBox.Location = New System.Drawing.Point(522, 344)
        Me.SSUN_HirmosTextBox.Name = "SSUN_HirmosTextBox"
        Me.SSUN_HirmosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_HirmosTextBox.TabIndex = 41
        Me.SSUN_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Hirmos", True))
        '
        'SSUN_KinonikonTextBox
        '
        Me.SSUN_KinonikonTextBox.Location = New System.Drawing.Point(6, 370)
        Me.SSUN_KinonikonTextBox.Name = "SSUN_KinonikonTextBox"
        Me.SSUN_KinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_KinonikonTextBox.TabIndex = 42
        Me.SSUN_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Kinonikon", True))
        '
        'SSUN_Post_CommunionTextBox
        '
        Me.SSUN_Post_CommunionTextBox.Location = New System.Drawing.Point(264, 370)
        Me.SSUN_Post_CommunionTextBox.Name = "SSUN_Post_CommunionTextBox"
        Me.SSUN_Post_CommunionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_Post_CommunionTextBox.TabIndex = 43
        Me.SSUN_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Post Communion", True))
        '
        'SSUN_ApolysisTextBox
        '
        Me.SSUN_ApolysisTextBox.Location = New System.Drawing.Point(522, 370)
        Me.SSUN_ApolysisTextBox.Name = "SSUN_ApolysisTextBox"
        Me.SSUN_ApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_ApolysisTextBox.TabIndex = 44
        Me.SSUN_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Apolysis", True))
        '
        'SSUN_Special_BlessingsTextBox
        '
        Me.SSUN_Special_BlessingsTextBox.Location = New System.Drawing.Point(6, 396)
        Me.SSUN_Special_BlessingsTextBox.Name = "SSUN_Special_BlessingsTextBox"
        Me.SSUN_Special_BlessingsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSUN_Special_BlessingsTextBox.TabIndex = 45
        Me.SSUN_Special_BlessingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Special Blessings", True))
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.SStIndexTextBox)
        Me.TabPage5.Controls.Add(Me.SStReading1TextBox)
        Me.TabPage5.Controls.Add(Me.SStReading2TextBox)
        Me.TabPage5.Controls.Add(Me.SStReading3TextBox)
        Me.TabPage5.Controls.Add(Me.SStReading4TextBox)
        Me.TabPage5.Controls.Add(Me.SStReading5TextBox)
        Me.TabPage5.Controls.Add(Me.SStReading6TextBox)
        Me.TabPage5.Controls.Add(Me.SStReading7TextBox)
        Me.TabPage5.Controls.Add(Me.SStReading8TextBox)
        Me.TabPage5.Controls.Add(Me.SStReading9TextBox)
        Me.TabPage5.Controls.Add(Me.DSt_IndexTextBox)
        Me.TabPage5.Controls.Add(Me.DSt_AntiphonsTextBox)
        Me.TabPage5.Controls.Add(Me.DSt_IsozikonTextBox)
        Me.TabPage5.Controls.Add(Me.DSt_Troparion1TextBox)
        Me.TabPage5.Controls.Add(Me.DSt_Troparion2TextBox)
        Me.TabPage5.Controls.Add(Me.DSt_Troparion3TextBox)
        Me.TabPage5.Controls.Add(Me.DSt_Kondakion1TextBox)
        Me.TabPage5.Controls.Add(Me.DSt_Kondakion2TextBox)
        Me.TabPage5.Controls.Add(Me.DSt_TrisagionTextBox)
        Me.TabPage5.Controls.Add(Me.DSt_Liturgy_EpistleTextBox)
        Me.TabPage5.Controls.Add(Me.DSt_Liturgy_GospelTextBox)
        Me.TabPage5.Controls.Add(Me.DSt_HirmosTextBox)
        Me.TabPage5.Controls.Add(Me.DSt_KinonikonTextBox)
        Me.TabPage5.Controls.Add(Me.DSt_ApolysisTextBox)
        Me.TabPage5.Controls.Add(Me.DSt_Field1TextBox)
        Me.TabPage5.Controls.Add(Me.DSt_Field2TextBox)
        Me.TabPage5.Controls.Add(Me.DSt_Field3TextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_IndexTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_ReferenceTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_Orthros_GospelTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_Liturgy_TypeTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_AntiphonsTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_IsozikonTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_Troparion1TextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_Troparion2TextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_Troparion3TextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_Kondakion1TextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_Kondakion2TextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_TrisagionTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_Liturgy_EpistleTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_Liturgy_GospelTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_HirmosTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_KinonikonTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_Post_CommunionTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_ApolysisTextBox)
        Me.TabPage5.Controls.Add(Me.SSAT_Special_BlessingsTextBox)
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(792, 790)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "PAGE 5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SStIndexTextBox
        '
        Me.SStIndexTextBox.Location = New System.Drawing.Point(6, 6)
        Me.SStIndexTextBox.Name = "SStIndexTextBox"
        Me.SStIndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SStIndexTextBox.TabIndex = 0
        Me.SStIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStIndex", True))
        '
        'SStReading1TextBox
        '
        Me.SStReading1TextBox.Location = New System.Drawing.Point(264, 6)
        Me.SStReading1TextBox.Name = "SStReading1TextBox"
        Me.SStReading1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SStReading1TextBox.TabIndex = 1
        Me.SStReading1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading1", True))
        '
        'SStReading2TextBox
        '
        Me.SStReading2TextBox.Location = New System.Drawing.Point(522, 6)
        Me.SStReading2TextBox.Name = "SStReading2TextBox"
        Me.SStReading2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SStReading2TextBox.TabIndex = 2
        Me.SStReading2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading2", True))
        '
        'SStReading3TextBox
        '
        Me.SStReading3TextBox.Location = New System.Drawing.Point(6, 32)
        Me.SStReading3TextBox.Name = "SStReading3TextBox"
        Me.SStReading3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SStReading3TextBox.TabIndex = 3
        Me.SStReading3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading3", True))
        '
        'SStReading4TextBox
        '
        Me.SStReading4TextBox.Location = New System.Drawing.Point(264, 32)
        Me.SStReading4TextBox.Name = "SStReading4TextBox"
        Me.SStReading4TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SStReading4TextBox.TabIndex = 4
        Me.SStReading4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading4", True))
        '
        'SStReading5TextBox
        '
        Me.SStReading5TextBox.Location = New System.Drawing.Point(522, 32)
        Me.SStReading5TextBox.Name = "SStReading5TextBox"
        Me.SStReading5TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SStReading5TextBox.TabIndex = 5
        Me.SStReading5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading5", True))
        '
        'SStReading6TextBox
        '
        Me.SStReading6TextBox.Location = New System.Drawing.Point(6, 58)
        Me.SStReading6TextBox.Name = "SStReading6TextBox"
        Me.SStReading6TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SStReading6TextBox.TabIndex = 6
        Me.SStReading6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading6", True))
        '
        'SStReading7TextBox
        '
        Me.SStReading7TextBox.Location = New System.Drawing.Point(264, 58)
        Me.SStReading7TextBox.Name = "SStReading7TextBox"
        Me.SStReading7TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SStReading7TextBox.TabIndex = 7
        Me.SStReading7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading7", True))
        '
        'SStReading8TextBox
        '
        Me.SStReading8TextBox.Location = New System.Drawing.Point(522, 58)
        Me.SStReading8TextBox.Name = "SStReading8TextBox"
        Me.SStReading8TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SStReading8TextBox.TabIndex = 8
        Me.SStReading8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading8", True))
        '
        'SStReading9TextBox
        '
        Me.SStReading9TextBox.Location = New System.Drawing.Point(6, 84)
        Me.SStReading9TextBox.Name = "SStReading9TextBox"
        Me.SStReading9TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SStReading9TextBox.TabIndex = 9
        Me.SStReading9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading9", True))
        '
        'DSt_IndexTextBox
        '
        Me.DSt_IndexTextBox.Location = New System.Drawing.Point(264, 84)
        Me.DSt_IndexTextBox.Name = "DSt_IndexTextBox"
        Me.DSt_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_IndexTextBox.TabIndex = 10
        Me.DSt_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Index", True))
        '
        'DSt_AntiphonsTextBox
        '
        Me.DSt_AntiphonsTextBox.Location = New System.Drawing.Point(522, 84)
        Me.DSt_AntiphonsTextBox.Name = "DSt_AntiphonsTextBox"
        Me.DSt_AntiphonsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_AntiphonsTextBox.TabIndex = 11
        Me.DSt_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Antiphons", True))
        '
        'DSt_IsozikonTextBox
        '
        Me.DSt_IsozikonTextBox.Location = New System.Drawing.Point(6, 110)
        Me.DSt_IsozikonTextBox.Name = "DSt_IsozikonTextBox"
        Me.DSt_IsozikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_IsozikonTextBox.TabIndex = 12
        Me.DSt_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Isozikon", True))
        '
        'DSt_Troparion1TextBox
        '
        Me.DSt_Troparion1TextBox.Location = New System.Drawing.Point(264, 110)
        Me.DSt_Troparion1TextBox.Name = "DSt_Troparion1TextBox"
        Me.DSt_Troparion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_Troparion1TextBox.TabIndex = 13
        Me.DSt_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Troparion1", True))
        '
        'DSt_Troparion2TextBox
        '
        Me.DSt_Troparion2TextBox.Location = New System.Drawing.Point(522, 110)
        Me.DSt_Troparion2TextBox.Name = "DSt_Troparion2TextBox"
        Me.DSt_Troparion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_Troparion2TextBox.TabIndex = 14
        Me.DSt_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Troparion2", True))
        '
        'DSt_Troparion3TextBox
        '
        Me.DSt_Troparion3TextBox.Location = New System.Drawing.Point(6, 136)
        Me.DSt_Troparion3TextBox.Name = "DSt_Troparion3TextBox"
        Me.DSt_Troparion3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_Troparion3TextBox.TabIndex = 15
        Me.DSt_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Troparion3", True))
        '
        'DSt_Kondakion1TextBox
        '
        Me.DSt_Kondakion1TextBox.Location = New System.Drawing.Point(264, 136)
        Me.DSt_Kondakion1TextBox.Name = "DSt_Kondakion1TextBox"
        Me.DSt_Kondakion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_Kondakion1TextBox.TabIndex = 16
        Me.DSt_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Kondakion1", True))
        '
        'DSt_Kondakion2TextBox
        '
        Me.DSt_Kondakion2TextBox.Location = New System.Drawing.Point(522, 136)
        Me.DSt_Kondakion2TextBox.Name = "DSt_Kondakion2TextBox"
        Me.DSt_Kondakion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_Kondakion2TextBox.TabIndex = 17
        Me.DSt_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Kondakion2", True))
        '
        'DSt_TrisagionTextBox
        '
        Me.DSt_TrisagionTextBox.Location = New System.Drawing.Point(6, 162)
        Me.DSt_TrisagionTextBox.Name = "DSt_TrisagionTextBox"
        Me.DSt_TrisagionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_TrisagionTextBox.TabIndex = 18
        Me.DSt_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Trisagion", True))
        '
        'DSt_Liturgy_EpistleTextBox
        '
        Me.DSt_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(264, 162)
        Me.DSt_Liturgy_EpistleTextBox.Name = "DSt_Liturgy_EpistleTextBox"
        Me.DSt_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_Liturgy_EpistleTextBox.TabIndex = 19
        Me.DSt_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Liturgy Epistle", True))
        '
        'DSt_Liturgy_GospelTextBox
        '
        Me.DSt_Liturgy_GospelTextBox.Location = New System.Drawing.Point(522, 162)
        Me.DSt_Liturgy_GospelTextBox.Name = "DSt_Liturgy_GospelTextBox"
        Me.DSt_Liturgy_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_Liturgy_GospelTextBox.TabIndex = 20
        Me.DSt_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Liturgy Gospel", True))
        '
        'DSt_HirmosTextBox
        '
        Me.DSt_HirmosTextBox.Location = New System.Drawing.Point(6, 188)
        Me.DSt_HirmosTextBox.Name = "DSt_HirmosTextBox"
        Me.DSt_HirmosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_HirmosTextBox.TabIndex = 21
        Me.DSt_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Hirmos", True))
        '
        'DSt_KinonikonTextBox
        '
        Me.DSt_KinonikonTextBox.Location = New System.Drawing.Point(264, 188)
        Me.DSt_KinonikonTextBox.Name = "DSt_KinonikonTextBox"
        Me.DSt_KinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_KinonikonTextBox.TabIndex = 22
        Me.DSt_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Kinonikon", True))
        '
        'DSt_ApolysisTextBox
        '
        Me.DSt_ApolysisTextBox.Location = New System.Drawing.Point(522, 188)
        Me.DSt_ApolysisTextBox.Name = "DSt_ApolysisTextBox"
        Me.DSt_ApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_ApolysisTextBox.TabIndex = 23
        Me.DSt_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Apolysis", True))
        '
        'DSt_Field1TextBox
        '
        Me.DSt_Field1TextBox.Location = New System.Drawing.Point(6, 214)
        Me.DSt_Field1TextBox.Name = "DSt_Field1TextBox"
        Me.DSt_Field1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_Field1TextBox.TabIndex = 24
        Me.DSt_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Field1", True))
        '
        'DSt_Field2TextBox
        '
        Me.DSt_Field2TextBox.Location = New System.Drawing.Point(264, 214)
        Me.DSt_Field2TextBox.Name = "DSt_Field2TextBox"
        Me.DSt_Field2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_Field2TextBox.TabIndex = 25
        Me.DSt_Field2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Field2", True))
        '
        'DSt_Field3TextBox
        '
        Me.DSt_Field3TextBox.Location = New System.Drawing.Point(522, 214)
        Me.DSt_Field3TextBox.Name = "DSt_Field3TextBox"
        Me.DSt_Field3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DSt_Field3TextBox.TabIndex = 26
        Me.DSt_Field3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Field3", True))
        '
        'SSAT_IndexTextBox
        '
        Me.SSAT_IndexTextBox.Location = New System.Drawing.Point(6, 240)
        Me.SSAT_IndexTextBox.Name = "SSAT_IndexTextBox"
        Me.SSAT_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_IndexTextBox.TabIndex = 27
        Me.SSAT_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Index", True))
        '
        'SSAT_ReferenceTextBox
        '
        Me.SSAT_ReferenceTextBox.Location = New System.Drawing.Point(264, 240)
        Me.SSAT_ReferenceTextBox.Name = "SSAT_ReferenceTextBox"
        Me.SSAT_ReferenceTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_ReferenceTextBox.TabIndex = 28
        Me.SSAT_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Reference", True))
        '
        'SSAT_Orthros_GospelTextBox
        '
        Me.SSAT_Orthros_GospelTextBox.Location = New System.Drawing.Point(522, 240)
        Me.SSAT_Orthros_GospelTextBox.Name = "SSAT_Orthros_GospelTextBox"
        Me.SSAT_Orthros_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_Orthros_GospelTextBox.TabIndex = 29
        Me.SSAT_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Orthros Gospel", True))
        '
        'SSAT_Liturgy_TypeTextBox
        '
        Me.SSAT_Liturgy_TypeTextBox.Location = New System.Drawing.Point(6, 266)
        Me.SSAT_Liturgy_TypeTextBox.Name = "SSAT_Liturgy_TypeTextBox"
        Me.SSAT_Liturgy_TypeTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_Liturgy_TypeTextBox.TabIndex = 30
        Me.SSAT_Liturgy_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Liturgy Type", True))
        '
        'SSAT_AntiphonsTextBox
        '
        Me.SSAT_AntiphonsTextBox.Location = New System.Drawing.Point(264, 266)
        Me.SSAT_AntiphonsTextBox.Name = "SSAT_AntiphonsTextBox"
        Me.SSAT_AntiphonsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_AntiphonsTextBox.TabIndex = 31
        Me.SSAT_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Antiphons", True))
        '
        'SSAT_IsozikonTextBox
        '
        Me.SSAT_IsozikonTextBox.Location = New System.Drawing.Point(522, 266)
        Me.SSAT_IsozikonTextBox.Name = "SSAT_IsozikonTextBox"
        Me.SSAT_IsozikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_IsozikonTextBox.TabIndex = 32
        Me.SSAT_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Isozikon", True))
        '
        'SSAT_Troparion1TextBox
        '
        Me.SSAT_Troparion1TextBox.Location = New System.Drawing.Point(6, 292)
        Me.SSAT_Troparion1TextBox.Name = "SSAT_Troparion1TextBox"
        Me.SSAT_Troparion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_Troparion1TextBox.TabIndex = 33
        Me.SSAT_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Troparion1", True))
        '
        'SSAT_Troparion2TextBox
        '
        Me.SSAT_Troparion2TextBox.Location = New System.Drawing.Point(264, 292)
        Me.SSAT_Troparion2TextBox.Name = "SSAT_Troparion2TextBox"
        Me.SSAT_Troparion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_Troparion2TextBox.TabIndex = 34
        Me.SSAT_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Troparion2", True))
        '
        'SSAT_Troparion3TextBox
        '
        Me.SSAT_Troparion3TextBox.Location = New System.Drawing.Point(522, 292)
        Me.SSAT_Troparion3TextBox.Name = "SSAT_Troparion3TextBox"
        Me.SSAT_Troparion3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_Troparion3TextBox.TabIndex = 35
        Me.SSAT_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Troparion3", True))
        '
        'SSAT_Kondakion1TextBox
        '
        Me.SSAT_Kondakion1TextBox.Location = New System.Drawing.Point(6, 318)
        Me.SSAT_Kondakion1TextBox.Name = "SSAT_Kondakion1TextBox"
        Me.SSAT_Kondakion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_Kondakion1TextBox.TabIndex = 36
        Me.SSAT_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Kondakion1", True))
        '
        'SSAT_Kondakion2TextBox
        '
        Me.SSAT_Kondakion2TextBox.Location = New System.Drawing.Point(264, 318)
        Me.SSAT_Kondakion2TextBox.Name = "SSAT_Kondakion2TextBox"
        Me.SSAT_Kondakion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_Kondakion2TextBox.TabIndex = 37
        Me.SSAT_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Kondakion2", True))
        '
        'SSAT_TrisagionTextBox
        '
        Me.SSAT_TrisagionTextBox.Location = New System.Drawing.Point(522, 318)
        Me.SSAT_TrisagionTextBox.Name = "SSAT_TrisagionTextBox"
        Me.SSAT_TrisagionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_TrisagionTextBox.TabIndex = 38
        Me.SSAT_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Trisagion", True))
        '
        'SSAT_Liturgy_EpistleTextBox
        '
        Me.SSAT_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(6, 344)
        Me.SSAT_Liturgy_EpistleTextBox.Name = "SSAT_Liturgy_EpistleTextBox"
        Me.SSAT_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_Liturgy_EpistleTextBox.TabIndex = 39
        Me.SSAT_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Liturgy Epistle", True))
        '
        'SSAT_Liturgy_GospelTextBox
        '
        Me.SSAT_Liturgy_GospelTextBox.Location = New System.Drawing.Point(264, 344)
        Me.SSAT_Liturgy_GospelTextBox.Name = "SSAT_Liturgy_GospelTextBox"
        Me.SSAT_Liturgy_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_Liturgy_GospelTextBox.TabIndex = 40
        Me.SSAT_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Liturgy Gospel", True))
        '
        'SSAT_HirmosTextBox
        '
        Me.SSAT_HirmosTextBox.Location = New System.Drawing.Point(522, 344)
        Me.SSAT_HirmosTextBox.Name = "SSAT_HirmosTextBox"
        Me.SSAT_HirmosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_HirmosTextBox.TabIndex = 41
        Me.SSAT_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Hirmos", True))
        '
        'SSAT_KinonikonTextBox
        '
        Me.SSAT_KinonikonTextBox.Location = New System.Drawing.Point(6, 370)
        Me.SSAT_KinonikonTextBox.Name = "SSAT_KinonikonTextBox"
        Me.SSAT_KinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_KinonikonTextBox.TabIndex = 42
        Me.SSAT_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Kinonikon", True))
        '
        'SSAT_Post_CommunionTextBox
        '
        Me.SSAT_Post_CommunionTextBox.Location = New System.Drawing.Point(264, 370)
        Me.SSAT_Post_CommunionTextBox.Name = "SSAT_Post_CommunionTextBox"
        Me.SSAT_Post_CommunionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_Post_CommunionTextBox.TabIndex = 43
        Me.SSAT_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Post Communion", True))
        '
        'SSAT_ApolysisTextBox
        '
        Me.SSAT_ApolysisTextBox.Location = New System.Drawing.Point(522, 370)
        Me.SSAT_ApolysisTextBox.Name = "SSAT_ApolysisTextBox"
        Me.SSAT_ApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_ApolysisTextBox.TabIndex = 44
        Me.SSAT_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Apolysis", True))
        '
        'SSAT_Special_BlessingsTextBox
        '
        Me.SSAT_Special_BlessingsTextBox.Location = New System.Drawing.Point(6, 396)
        Me.SSAT_Special_BlessingsTextBox.Name = "SSAT_Special_BlessingsTextBox"
        Me.SSAT_Special_BlessingsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SSAT_Special_BlessingsTextBox.TabIndex = 45
        Me.SSAT_Special_BlessingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Special Blessings", True))
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.EO_IndexTextBox)
        Me.TabPage6.Controls.Add(Me.EO_ReferenceTextBox)
        Me.TabPage6.Controls.Add(Me.EO_Orthros_GospelTextBox)
        Me.TabPage6.Controls.Add(Me.EO_Orthros_Gospel_TextTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_IndexTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_TroparionTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_HypacoiTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_TheotokionTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_KondakionTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_ProkimenonTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_AlleluiaTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_KinonikonTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_ApolysisTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_TroparionTextTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_AntiphonsTEXTTextBox)
        Me.TabPage6.Controls.Add(Me.OCTO_AntiphonsPRAYERTextBox)
        Me.TabPage6.Controls.Add(Me.DD_IndexTextBox)
        Me.TabPage6.Controls.Add(Me.DD_Antiphons_PrayerTextBox)
        Me.TabPage6.Controls.Add(Me.DD_AntiphonsTextBox)
        Me.TabPage6.Controls.Add(Me.DD_IsozikonTextBox)
        Me.TabPage6.Controls.Add(Me.DD_Troparion1TextBox)
        Me.TabPage6.Controls.Add(Me.DD_Troparion2TextBox)
        Me.TabPage6.Controls.Add(Me.DD_TheotokionTextBox)
        Me.TabPage6.Controls.Add(Me.DD_Kondakion1TextBox)
        Me.TabPage6.Controls.Add(Me.DD_Kondakion2TextBox)
        Me.TabPage6.Controls.Add(Me.DD_TrisagionTextBox)
        Me.TabPage6.Controls.Add(Me.DD_ProkimenonTextBox)
        Me.TabPage6.Controls.Add(Me.DD_Liturgy_EpistleTextBox)
        Me.TabPage6.Controls.Add(Me.DD_AlleluiaTextBox)
        Me.TabPage6.Controls.Add(Me.DD_Liturgy_GospelTextBox)
        Me.TabPage6.Controls.Add(Me.DD_HirmosTextBox)
        Me.TabPage6.Controls.Add(Me.DD_KinonikonTextBox)
        Me.TabPage6.Controls.Add(Me.DD_Post_CommunionTextBox)
        Me.TabPage6.Controls.Add(Me.DD_ApolysisTextBox)
        Me.TabPage6.Controls.Add(Me.D_IndexTextBox)
        Me.TabPage6.Controls.Add(Me.D_ReferenceTextBox)
        Me.TabPage6.Controls.Add(Me.D_Antiphons_PrayerTextBox)
        Me.TabPage6.Controls.Add(Me.D_AntiphonsTextBox)
        Me.TabPage6.Controls.Add(Me.D_IsozikonTextBox)
        Me.TabPage6.Controls.Add(Me.D_Troparion1TextBox)
        Me.TabPage6.Controls.Add(Me.D_Troparion2TextBox)
        Me.TabPage6.Controls.Add(Me.D_TheotokionTextBox)
        Me.TabPage6.Controls.Add(Me.D_Kondakion1TextBox)
        Me.TabPage6.Controls.Add(Me.D_Kondakion2TextBox)
        Me.TabPage6.Controls.Add(Me.D_TrisagionTextBox)
        Me.TabPage6.Controls.Add(Me.D_ProkimenonTextBox)
        Me.TabPage6.Controls.Add(Me.D_Liturgy_EpistleTextBox)
        Me.TabPage6.Controls.Add(Me.D_AlleluiaTextBox)
        Me.TabPage6.Controls.Add(Me.D_Liturgy_GospelTextBox)
        Me.TabPage6.Controls.Add(Me.D_HirmosTextBox)
        Me.TabPage6.Controls.Add(Me.D_KinonikonTextBox)
        Me.TabPage6.Controls.Add(Me.D_Post_CommunionTextBox)
        Me.TabPage6.Controls.Add(Me.D_ApolysisTextBox)
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(792, 790)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "PAGE 6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'EO_IndexTextBox
        '
        Me.EO_IndexTextBox.Location = New System.Drawing.Point(6, 6)
        Me.EO_IndexTextBox.Name = "EO_IndexTextBox"
        Me.EO_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.EO_IndexTextBox.TabIndex = 0
        Me.EO_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EothenaBindingSource, "EO-Index", True))
        '
        'EO_ReferenceTextBox
        '
        Me.EO_ReferenceTextBox.Location = New System.Drawing.Point(264, 6)
        Me.EO_ReferenceTextBox.Name = "EO_ReferenceTextBox"
        Me.EO_ReferenceTextBox.Size = New System.Drawing.Size(250, 22)
        Me.EO_ReferenceTextBox.TabIndex = 1
        Me.EO_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EothenaBindingSource, "EO-Reference", True))
        '
        'EO_Orthros_GospelTextBox
        '
        Me.EO_Orthros_GospelTextBox.Location = New System.Drawing.Point(522, 6)
        Me.EO_Orthros_GospelTextBox.Name = "EO_Orthros_GospelTextBox"
        Me.EO_Orthros_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.EO_Orthros_GospelTextBox.TabIndex = 2
        Me.EO_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EothenaBindingSource, "EO-Orthros Gospel", True))
        '
        'EO_Orthros_Gospel_TextTextBox
        '
        Me.EO_Orthros_Gospel_TextTextBox.Location = New System.Drawing.Point(6, 32)
        Me.EO_Orthros_Gospel_TextTextBox.Name = "EO_Orthros_Gospel_TextTextBox"
        Me.EO_Orthros_Gospel_TextTextBox.Size = New System.Drawing.Size(250, 22)
        Me.EO_Orthros_Gospel_TextTextBox.TabIndex = 3
        Me.EO_Orthros_Gospel_TextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EothenaBindingSource, "EO-Orthros Gospel Text", True))
        '
        'OCTO_IndexTextBox
        '
        Me.OCTO_IndexTextBox.Location = New System.Drawing.Point(264, 32)
        Me.OCTO_IndexTextBox.Name = "OCTO_IndexTextBox"
        Me.OCTO_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_IndexTextBox.TabIndex = 4
        Me.OCTO_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Index", True))
        '
        'OCTO_TroparionTextBox
        '
        Me.OCTO_TroparionTextBox.Location = New System.Drawing.Point(522, 32)
        Me.OCTO_TroparionTextBox.Name = "OCTO_TroparionTextBox"
        Me.OCTO_TroparionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_TroparionTextBox.TabIndex = 5
        Me.OCTO_TroparionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Troparion", True))
        '
        'OCTO_HypacoiTextBox
        '
        Me.OCTO_HypacoiTextBox.Location = New System.Drawing.Point(6, 58)
        Me.OCTO_HypacoiTextBox.Name = "OCTO_HypacoiTextBox"
        Me.OCTO_HypacoiTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_HypacoiTextBox.TabIndex = 6
        Me.OCTO_HypacoiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Hypacoi", True))
        '
        'OCTO_TheotokionTextBox
        '
        Me.OCTO_TheotokionTextBox.Location = New System.Drawing.Point(264, 58)
        Me.OCTO_TheotokionTextBox.Name = "OCTO_TheotokionTextBox"
        Me.OCTO_TheotokionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_TheotokionTextBox.TabIndex = 7
        Me.OCTO_TheotokionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Theotokion", True))
        '
        'OCTO_KondakionTextBox
        '
        Me.OCTO_KondakionTextBox.Location = New System.Drawing.Point(522, 58)
        Me.OCTO_KondakionTextBox.Name = "OCTO_KondakionTextBox"
        Me.OCTO_KondakionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_KondakionTextBox.TabIndex = 8
        Me.OCTO_KondakionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Kondakion", True))
        '
        'OCTO_ProkimenonTextBox
        '
        Me.OCTO_ProkimenonTextBox.Location = New System.Drawing.Point(6, 84)
        Me.OCTO_ProkimenonTextBox.Name = "OCTO_ProkimenonTextBox"
        Me.OCTO_ProkimenonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_ProkimenonTextBox.TabIndex = 9
        Me.OCTO_ProkimenonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Prokimenon", True))
        '
        'OCTO_AlleluiaTextBox
        '
        Me.OCTO_AlleluiaTextBox.Location = New System.Drawing.Point(264, 84)
        Me.OCTO_AlleluiaTextBox.Name = "OCTO_AlleluiaTextBox"
        Me.OCTO_AlleluiaTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_AlleluiaTextBox.TabIndex = 10
        Me.OCTO_AlleluiaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Alleluia", True))
        '
        'OCTO_KinonikonTextBox
        '
        Me.OCTO_KinonikonTextBox.Location = New System.Drawing.Point(522, 84)
        Me.OCTO_KinonikonTextBox.Name = "OCTO_KinonikonTextBox"
        Me.OCTO_KinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_KinonikonTextBox.TabIndex = 11
        Me.OCTO_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Kinonikon", True))
        '
        'OCTO_ApolysisTextBox
        '
        Me.OCTO_ApolysisTextBox.Location = New System.Drawing.Point(6, 110)
        Me.OCTO_ApolysisTextBox.Name = "OCTO_ApolysisTextBox"
        Me.OCTO_ApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_ApolysisTextBox.TabIndex = 12
        Me.OCTO_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Apolysis", True))
        '
        'OCTO_TroparionTextTextBox
        '
        Me.OCTO_TroparionTextTextBox.Location = New System.Drawing.Point(264, 110)
        Me.OCTO_TroparionTextTextBox.Name = "OCTO_TroparionTextTextBox"
        Me.OCTO_TroparionTextTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_TroparionTextTextBox.TabIndex = 13
        Me.OCTO_TroparionTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-TroparionText", True))
        '
        'OCTO_AntiphonsTEXTTextBox
        '
        Me.OCTO_AntiphonsTEXTTextBox.Location = New System.Drawing.Point(522, 110)
        Me.OCTO_AntiphonsTEXTTextBox.Name = "OCTO_AntiphonsTEXTTextBox"
        Me.OCTO_AntiphonsTEXTTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_AntiphonsTEXTTextBox.TabIndex = 14
        Me.OCTO_AntiphonsTEXTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-AntiphonsTEXT", True))
        '
        'OCTO_AntiphonsPRAYERTextBox
        '
        Me.OCTO_AntiphonsPRAYERTextBox.Location = New System.Drawing.Point(6, 136)
        Me.OCTO_AntiphonsPRAYERTextBox.Name = "OCTO_AntiphonsPRAYERTextBox"
        Me.OCTO_AntiphonsPRAYERTextBox.Size = New System.Drawing.Size(250, 22)
        Me.OCTO_AntiphonsPRAYERTextBox.TabIndex = 15
        Me.OCTO_AntiphonsPRAYERTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-AntiphonsPRAYER", True))
        '
        'DD_IndexTextBox
        '
        Me.DD_IndexTextBox.Location = New System.Drawing.Point(264, 136)
        Me.DD_IndexTextBox.Name = "DD_IndexTextBox"
        Me.DD_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_IndexTextBox.TabIndex = 16
        Me.DD_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Index", True))
        '
        'DD_Antiphons_PrayerTextBox
        '
        Me.DD_Antiphons_PrayerTextBox.Location = New System.Drawing.Point(522, 136)
        Me.DD_Antiphons_PrayerTextBox.Name = "DD_Antiphons_PrayerTextBox"
        Me.DD_Antiphons_PrayerTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_Antiphons_PrayerTextBox.TabIndex = 17
        Me.DD_Antiphons_PrayerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Antiphons Prayer", True))
        '
        'DD_AntiphonsTextBox
        '
        Me.DD_AntiphonsTextBox.Location = New System.Drawing.Point(6, 162)
        Me.DD_AntiphonsTextBox.Name = "DD_AntiphonsTextBox"
        Me.DD_AntiphonsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_AntiphonsTextBox.TabIndex = 18
        Me.DD_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Antiphons", True))
        '
        'DD_IsozikonTextBox
        '
        Me.DD_IsozikonTextBox.Location = New System.Drawing.Point(264, 162)
        Me.DD_IsozikonTextBox.Name = "DD_IsozikonTextBox"
        Me.DD_IsozikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_IsozikonTextBox.TabIndex = 19
        Me.DD_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Isozikon", True))
        '
        'DD_Troparion1TextBox
        '
        Me.DD_Troparion1TextBox.Location = New System.Drawing.Point(522, 162)
        Me.DD_Troparion1TextBox.Name = "DD_Troparion1TextBox"
        Me.DD_Troparion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_Troparion1TextBox.TabIndex = 20
        Me.DD_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Troparion1", True))
        '
        'DD_Troparion2TextBox
        '
        Me.DD_Troparion2TextBox.Location = New System.Drawing.Point(6, 188)
        Me.DD_Troparion2TextBox.Name = "DD_Troparion2TextBox"
        Me.DD_Troparion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_Troparion2TextBox.TabIndex = 21
        Me.DD_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Troparion2", True))
        '
        'DD_TheotokionTextBox
        '
        Me.DD_TheotokionTextBox.Location = New System.Drawing.Point(264, 188)
        Me.DD_TheotokionTextBox.Name = "DD_TheotokionTextBox"
        Me.DD_TheotokionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_TheotokionTextBox.TabIndex = 22
        Me.DD_TheotokionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Theotokion", True))
        '
        'DD_Kondakion1TextBox
        '
        Me.DD_Kondakion1TextBox.Location = New System.Drawing.Point(522, 188)
        Me.DD_Kondakion1TextBox.Name = "DD_Kondakion1TextBox"
        Me.DD_Kondakion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_Kondakion1TextBox.TabIndex = 23
        Me.DD_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Kondakion1", True))
        '
        'DD_Kondakion2TextBox
        '
        Me.DD_Kondakion2TextBox.Location = New System.Drawing.Point(6, 214)
        Me.DD_Kondakion2TextBox.Name = "DD_Kondakion2TextBox"
        Me.DD_Kondakion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_Kondakion2TextBox.TabIndex = 24
        Me.DD_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Kondakion2", True))
        '
        'DD_TrisagionTextBox
        '
        Me.DD_TrisagionTextBox.Location = New System.Drawing.Point(264, 214)
        Me.DD_TrisagionTextBox.Name = "DD_TrisagionTextBox"
        Me.DD_TrisagionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_TrisagionTextBox.TabIndex = 25
        Me.DD_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Trisagion", True))
        '
        'DD_ProkimenonTextBox
        '
        Me.DD_ProkimenonTextBox.Location = New System.Drawing.Point(522, 214)
        Me.DD_ProkimenonTextBox.Name = "DD_ProkimenonTextBox"
        Me.DD_ProkimenonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_ProkimenonTextBox.TabIndex = 26
        Me.DD_ProkimenonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Prokimenon", True))
        '
        'DD_Liturgy_EpistleTextBox
        '
        Me.DD_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(6, 240)
        Me.DD_Liturgy_EpistleTextBox.Name = "DD_Liturgy_EpistleTextBox"
        Me.DD_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_Liturgy_EpistleTextBox.TabIndex = 27
        Me.DD_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Liturgy Epistle", True))
        '
        'DD_AlleluiaTextBox
        '
        Me.DD_AlleluiaTextBox.Location = New System.Drawing.Point(264, 240)
        Me.DD_AlleluiaTextBox.Name = "DD_AlleluiaTextBox"
        Me.DD_AlleluiaTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_AlleluiaTextBox.TabIndex = 28
        Me.DD_AlleluiaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Alleluia", True))
        '
        'DD_Liturgy_GospelTextBox
        '
        Me.DD_Liturgy_GospelTextBox.Location = New System.Drawing.Point(522, 240)
        Me.DD_Liturgy_GospelTextBox.Name = "DD_Liturgy_GospelTextBox"
        Me.DD_Liturgy_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_Liturgy_GospelTextBox.TabIndex = 29
        Me.DD_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Liturgy Gospel", True))
        '
        'DD_HirmosTextBox
        '
        Me.DD_HirmosTextBox.Location = New System.Drawing.Point(6, 266)
        Me.DD_HirmosTextBox.Name = "DD_HirmosTextBox"
        Me.DD_HirmosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_HirmosTextBox.TabIndex = 30
        Me.DD_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Hirmos", True))
        '
        'DD_KinonikonTextBox
        '
        Me.DD_KinonikonTextBox.Location = New System.Drawing.Point(264, 266)
        Me.DD_KinonikonTextBox.Name = "DD_KinonikonTextBox"
        Me.DD_KinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_KinonikonTextBox.TabIndex = 31
        Me.DD_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Kinonikon", True))
        '
        'DD_Post_CommunionTextBox
        '
        Me.DD_Post_CommunionTextBox.Location = New System.Drawing.Point(522, 266)
        Me.DD_Post_CommunionTextBox.Name = "DD_Post_CommunionTextBox"
        Me.DD_Post_CommunionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_Post_CommunionTextBox.TabIndex = 32
        Me.DD_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Post Communion", True))
        '
        'DD_ApolysisTextBox
        '
        Me.DD_ApolysisTextBox.Location = New System.Drawing.Point(6, 292)
        Me.DD_ApolysisTextBox.Name = "DD_ApolysisTextBox"
        Me.DD_ApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DD_ApolysisTextBox.TabIndex = 33
        Me.DD_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Apolysis", True))
        '
        'D_IndexTextBox
        '
        Me.D_IndexTextBox.Location = New System.Drawing.Point(264, 292)
        Me.D_IndexTextBox.Name = "D_IndexTextBox"
        Me.D_IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_IndexTextBox.TabIndex = 34
        Me.D_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Index", True))
        '
        'D_ReferenceTextBox
        '
        Me.D_ReferenceTextBox.Location = New System.Drawing.Point(522, 292)
        Me.D_ReferenceTextBox.Name = "D_ReferenceTextBox"
        Me.D_ReferenceTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_ReferenceTextBox.TabIndex = 35
        Me.D_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Reference", True))
        '
        'D_Antiphons_PrayerTextBox
        '
        Me.D_Antiphons_PrayerTextBox.Location = New System.Drawing.Point(6, 318)
        Me.D_Antiphons_PrayerTextBox.Name = "D_Antiphons_PrayerTextBox"
        Me.D_Antiphons_PrayerTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_Antiphons_PrayerTextBox.TabIndex = 36
        Me.D_Antiphons_PrayerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Antiphons Prayer", True))
        '
        'D_AntiphonsTextBox
        '
        Me.D_AntiphonsTextBox.Location = New System.Drawing.Point(264, 318)
        Me.D_AntiphonsTextBox.Name = "D_AntiphonsTextBox"
        Me.D_AntiphonsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_AntiphonsTextBox.TabIndex = 37
        Me.D_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Antiphons", True))
        '
        'D_IsozikonTextBox
        '
        Me.D_IsozikonTextBox.Location = New System.Drawing.Point(522, 318)
        Me.D_IsozikonTextBox.Name = "D_IsozikonTextBox"
        Me.D_IsozikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_IsozikonTextBox.TabIndex = 38
        Me.D_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Isozikon", True))
        '
        'D_Troparion1TextBox
        '
        Me.D_Troparion1TextBox.Location = New System.Drawing.Point(6, 344)
        Me.D_Troparion1TextBox.Name = "D_Troparion1TextBox"
        Me.D_Troparion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_Troparion1TextBox.TabIndex = 39
        Me.D_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Troparion1", True))
        '
        'D_Troparion2TextBox
        '
        Me.D_Troparion2TextBox.Location = New System.Drawing.Point(264, 344)
        Me.D_Troparion2TextBox.Name = "D_Troparion2TextBox"
        Me.D_Troparion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_Troparion2TextBox.TabIndex = 40
        Me.D_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Troparion2", True))
        '
        'D_TheotokionTextBox
        '
        Me.D_TheotokionTextBox.Location = New System.Drawing.Point(522, 344)
        Me.D_TheotokionTextBox.Name = "D_TheotokionTextBox"
        Me.D_TheotokionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_TheotokionTextBox.TabIndex = 41
        Me.D_TheotokionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Theotokion", True))
        '
        'D_Kondakion1TextBox
        '
        Me.D_Kondakion1TextBox.Location = New System.Drawing.Point(6, 370)
        Me.D_Kondakion1TextBox.Name = "D_Kondakion1TextBox"
        Me.D_Kondakion1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_Kondakion1TextBox.TabIndex = 42
        Me.D_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Kondakion1", True))
        '
        'D_Kondakion2TextBox
        '
        Me.D_Kondakion2TextBox.Location = New System.Drawing.Point(264, 370)
        Me.D_Kondakion2TextBox.Name = "D_Kondakion2TextBox"
        Me.D_Kondakion2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_Kondakion2TextBox.TabIndex = 43
        Me.D_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Kondakion2", True))
        '
        'D_TrisagionTextBox
        '
        Me.D_TrisagionTextBox.Location = New System.Drawing.Point(522, 370)
        Me.D_TrisagionTextBox.Name = "D_TrisagionTextBox"
        Me.D_TrisagionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_TrisagionTextBox.TabIndex = 44
        Me.D_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Trisagion", True))
        '
        'D_ProkimenonTextBox
        '
        Me.D_ProkimenonTextBox.Location = New System.Drawing.Point(6, 396)
        Me.D_ProkimenonTextBox.Name = "D_ProkimenonTextBox"
        Me.D_ProkimenonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_ProkimenonTextBox.TabIndex = 45
        Me.D_ProkimenonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Prokimenon", True))
        '
        'D_Liturgy_EpistleTextBox
        '
        Me.D_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(264, 396)
        Me.D_Liturgy_EpistleTextBox.Name = "D_Liturgy_EpistleTextBox"
        Me.D_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_Liturgy_EpistleTextBox.TabIndex = 46
        Me.D_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Liturgy Epistle", True))
        '
        'D_AlleluiaTextBox
        '
        Me.D_AlleluiaTextBox.Location = New System.Drawing.Point(522, 396)
        Me.D_AlleluiaTextBox.Name = "D_AlleluiaTextBox"
        Me.D_AlleluiaTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_AlleluiaTextBox.TabIndex = 47
        Me.D_AlleluiaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Alleluia", True))
        '
        'D_Liturgy_GospelTextBox
        '
        Me.D_Liturgy_GospelTextBox.Location = New System.Drawing.Point(6, 422)
        Me.D_Liturgy_GospelTextBox.Name = "D_Liturgy_GospelTextBox"
        Me.D_Liturgy_GospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_Liturgy_GospelTextBox.TabIndex = 48
        Me.D_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Liturgy Gospel", True))
        '
        'D_HirmosTextBox
        '
        Me.D_HirmosTextBox.Location = New System.Drawing.Point(264, 422)
        Me.D_HirmosTextBox.Name = "D_HirmosTextBox"
        Me.D_HirmosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_HirmosTextBox.TabIndex = 49
        Me.D_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Hirmos", True))
        '
        'D_KinonikonTextBox
        '
        Me.D_KinonikonTextBox.Location = New System.Drawing.Point(522, 422)
        Me.D_KinonikonTextBox.Name = "D_KinonikonTextBox"
        Me.D_KinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_KinonikonTextBox.TabIndex = 50
        Me.D_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Kinonikon", True))
        '
        'D_Post_CommunionTextBox
        '
        Me.D_Post_CommunionTextBox.Location = New System.Drawing.Point(6, 448)
        Me.D_Post_CommunionTextBox.Name = "D_Post_CommunionTextBox"
        Me.D_Post_CommunionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_Post_CommunionTextBox.TabIndex = 51
        Me.D_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Post Communion", True))
        '
        'D_ApolysisTextBox
        '
        Me.D_ApolysisTextBox.Location = New System.Drawing.Point(264, 448)
        Me.D_ApolysisTextBox.Name = "D_ApolysisTextBox"
        Me.D_ApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.D_ApolysisTextBox.TabIndex = 52
        Me.D_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Apolysis", True))
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.IndexTextBox1)
        Me.TabPage7.Controls.Add(Me.SimilarCodeTextBox)
        Me.TabPage7.Controls.Add(Me.IndexTextBox)
        Me.TabPage7.Controls.Add(Me.TrisagionINDEXTextBox)
        Me.TabPage7.Controls.Add(Me.TrisagionTXTTextBox)
        Me.TabPage7.Controls.Add(Me.CBIdTextBox)
        Me.TabPage7.Controls.Add(Me.CBMenaionQTextBox)
        Me.TabPage7.Controls.Add(Me.CBTriodionQTextBox)
        Me.TabPage7.Controls.Add(Me.CBAfterCrossQTextBox)
        Me.TabPage7.Controls.Add(Me.CBDayQTextBox)
        Me.TabPage7.Controls.Add(Me.CBTrop1TextBox)
        Me.TabPage7.Controls.Add(Me.CBTrop2TextBox)
        Me.TabPage7.Controls.Add(Me.CBTrop3TextBox)
        Me.TabPage7.Controls.Add(Me.CBTitularTextBox)
        Me.TabPage7.Controls.Add(Me.CBKondakionTextBox)
        Me.TabPage7.Controls.Add(Me.CBAntiphonsTextBox)
        Me.TabPage7.Controls.Add(Me.CBIsodhikonTextBox)
        Me.TabPage7.Controls.Add(Me.CBTrisagionTextBox)
        Me.TabPage7.Controls.Add(Me.CBHirmosTextBox)
        Me.TabPage7.Controls.Add(Me.CBKinonikonTextBox)
        Me.TabPage7.Controls.Add(Me.CBPostComTextBox)
        Me.TabPage7.Controls.Add(Me.CBApolysisTextBox)
        Me.TabPage7.Controls.Add(Me.CBSpecialTextBox)
        Me.TabPage7.Controls.Add(Me.CBLiturgyTextBox)
        Me.TabPage7.Controls.Add(Me.CBGMATextBox)
        Me.TabPage7.Controls.Add(Me.CBOrthrosTextBox)
        Me.TabPage7.Controls.Add(Me.CBEpistleTextBox)
        Me.TabPage7.Controls.Add(Me.CBGospelTextBox)
        Me.TabPage7.Controls.Add(Me.CBEmpty1TextBox)
        Me.TabPage7.Controls.Add(Me.CBEmpty2TextBox)
        Me.TabPage7.Controls.Add(Me.CBEmpty3TextBox)
        Me.TabPage7.Controls.Add(Me.CBEmpty4TextBox)
        Me.TabPage7.Controls.Add(Me.CBEmpty5TextBox)
        Me.TabPage7.Controls.Add(Me.CBEmpty6TextBox)
        Me.TabPage7.Controls.Add(Me.CBEmpty7TextBox)
        Me.TabPage7.Controls.Add(Me.CBEmpty8TextBox)
        Me.TabPage7.Controls.Add(Me.CBEmpty9TextBox)
        Me.TabPage7.Controls.Add(Me.CBEmpty10TextBox)
        Me.TabPage7.Controls.Add(Me.CBEmpty11TextBox)
        Me.TabPage7.Controls.Add(Me.CALidTextBox)
        Me.TabPage7.Controls.Add(Me.MenaionQTextBox)
        Me.TabPage7.Controls.Add(Me.TriodionQTextBox)
        Me.TabPage7.Controls.Add(Me.AfterCrossQTextBox)
        Me.TabPage7.Controls.Add(Me.DayQTextBox)
        Me.TabPage7.Controls.Add(Me.LiturgyCALTextBox)
        Me.TabPage7.Controls.Add(Me.IsozikonCALTextBox)
        Me.TabPage7.Controls.Add(Me.KondakionCALTextBox)
        Me.TabPage7.Controls.Add(Me.TrisagionQTextBox)
        Me.TabPage7.Controls.Add(Me.HirmosCalTextBox)
        Me.TabPage7.Controls.Add(Me.ApolysisCALTextBox)
        Me.TabPage7.Controls.Add(Me.AscetismCALTextBox)
        Me.TabPage7.Controls.Add(Me.RecordDateDateTimePicker)
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(792, 790)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "PAGE 7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'IndexTextBox1
        '
        Me.IndexTextBox1.Location = New System.Drawing.Point(6, 6)
        Me.IndexTextBox1.Name = "IndexTextBox1"
        Me.IndexTextBox1.Size = New System.Drawing.Size(250, 22)
        Me.IndexTextBox1.TabIndex = 0
        Me.IndexTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SimilarCodeTankBindingSource, "Index", True))
        '
        'SimilarCodeTextBox
        '
        Me.SimilarCodeTextBox.Location = New System.Drawing.Point(264, 6)
        Me.SimilarCodeTextBox.Name = "SimilarCodeTextBox"
        Me.SimilarCodeTextBox.Size = New System.Drawing.Size(250, 22)
        Me.SimilarCodeTextBox.TabIndex = 1
        Me.SimilarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SimilarCodeTankBindingSource, "SimilarCode", True))
        '
        'IndexTextBox
        '
        Me.IndexTextBox.Location = New System.Drawing.Point(522, 6)
        Me.IndexTextBox.Name = "IndexTextBox"
        Me.IndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.IndexTextBox.TabIndex = 2
        Me.IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRISAGIONtextBindingSource, "index", True))
        '
        'TrisagionINDEXTextBox
        '
        Me.TrisagionINDEXTextBox.Location = New System.Drawing.Point(6, 32)
        Me.TrisagionINDEXTextBox.Name = "TrisagionINDEXTextBox"
        Me.TrisagionINDEXTextBox.Size = New System.Drawing.Size(250, 22)
        Me.TrisagionINDEXTextBox.TabIndex = 3
        Me.TrisagionINDEXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRISAGIONtextBindingSource, "TrisagionINDEX", True))
        '
        'TrisagionTXTTextBox
        '
        Me.TrisagionTXTTextBox.Location = New System.Drawing.Point(264, 32)
        Me.TrisagionTXTTextBox.Name = "TrisagionTXTTextBox"
        Me.TrisagionTXTTextBox.Size = New System.Drawing.Size(250, 22)
        Me.TrisagionTXTTextBox.TabIndex = 4
        Me.TrisagionTXTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRISAGIONtextBindingSource, "TrisagionTXT", True))
        '
        'CBIdTextBox
        '
        Me.CBIdTextBox.Location = New System.Drawing.Point(522, 32)
        Me.CBIdTextBox.Name = "CBIdTextBox"
        Me.CBIdTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBIdTextBox.TabIndex = 5
        Me.CBIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBId", True))
        '
        'CBMenaionQTextBox
        '
        Me.CBMenaionQTextBox.Location = New System.Drawing.Point(6, 58)
        Me.CBMenaionQTextBox.Name = "CBMenaionQTextBox"
        Me.CBMenaionQTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBMenaionQTextBox.TabIndex = 6
        Me.CBMenaionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBMenaionQ", True))
        '
        'CBTriodionQTextBox
        '
        Me.CBTriodionQTextBox.Location = New System.Drawing.Point(264, 58)
        Me.CBTriodionQTextBox.Name = "CBTriodionQTextBox"
        Me.CBTriodionQTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBTriodionQTextBox.TabIndex = 7
        Me.CBTriodionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTriodionQ", True))
        '
        'CBAfterCrossQTextBox
        '
        Me.CBAfterCrossQTextBox.Location = New System.Drawing.Point(522, 58)
        Me.CBAfterCrossQTextBox.Name = "CBAfterCrossQTextBox"
        Me.CBAfterCrossQTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBAfterCrossQTextBox.TabIndex = 8
        Me.CBAfterCrossQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBAfterCrossQ", True))
        '
        'CBDayQTextBox
        '
        Me.CBDayQTextBox.Location = New System.Drawing.Point(6, 84)
        Me.CBDayQTextBox.Name = "CBDayQTextBox"
        Me.CBDayQTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBDayQTextBox.TabIndex = 9
        Me.CBDayQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBDayQ", True))
        '
        'CBTrop1TextBox
        '
        Me.CBTrop1TextBox.Location = New System.Drawing.Point(264, 84)
        Me.CBTrop1TextBox.Name = "CBTrop1TextBox"
        Me.CBTrop1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBTrop1TextBox.TabIndex = 10
        Me.CBTrop1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTrop1", True))
        '
        'CBTrop2TextBox
        '
        Me.CBTrop2TextBox.Location = New System.Drawing.Point(522, 84)
        Me.CBTrop2TextBox.Name = "CBTrop2TextBox"
        Me.CBTrop2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBTrop2TextBox.TabIndex = 11
        Me.CBTrop2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTrop2", True))
        '
        'CBTrop3TextBox
        '
        Me.CBTrop3TextBox.Location = New System.Drawing.Point(6, 110)
        Me.CBTrop3TextBox.Name = "CBTrop3TextBox"
        Me.CBTrop3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBTrop3TextBox.TabIndex = 12
        Me.CBTrop3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTrop3", True))
        '
        'CBTitularTextBox
        '
        Me.CBTitularTextBox.Location = New System.Drawing.Point(264, 110)
        Me.CBTitularTextBox.Name = "CBTitularTextBox"
        Me.CBTitularTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBTitularTextBox.TabIndex = 13
        Me.CBTitularTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTitular", True))
        '
        'CBKondakionTextBox
        '
        Me.CBKondakionTextBox.Location = New System.Drawing.Point(522, 110)
        Me.CBKondakionTextBox.Name = "CBKondakionTextBox"
        Me.CBKondakionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBKondakionTextBox.TabIndex = 14
        Me.CBKondakionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBKondakion", True))
        '
        'CBAntiphonsTextBox
        '
        Me.CBAntiphonsTextBox.Location = New System.Drawing.Point(6, 136)
        Me.CBAntiphonsTextBox.Name = "CBAntiphonsTextBox"
        Me.CBAntiphonsTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBAntiphonsTextBox.TabIndex = 15
        Me.CBAntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBAntiphons", True))
        '
        'CBIsodhikonTextBox
        '
        Me.CBIsodhikonTextBox.Location = New System.Drawing.Point(264, 136)
        Me.CBIsodhikonTextBox.Name = "CBIsodhikonTextBox"
        Me.CBIsodhikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBIsodhikonTextBox.TabIndex = 16
        Me.CBIsodhikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBIsodhikon", True))
        '
        'CBTrisagionTextBox
        '
        Me.CBTrisagionTextBox.Location = New System.Drawing.Point(522, 136)
        Me.CBTrisagionTextBox.Name = "CBTrisagionTextBox"
        Me.CBTrisagionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBTrisagionTextBox.TabIndex = 17
        Me.CBTrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTrisagion", True))
        '
        'CBHirmosTextBox
        '
        Me.CBHirmosTextBox.Location = New System.Drawing.Point(6, 162)
        Me.CBHirmosTextBox.Name = "CBHirmosTextBox"
        Me.CBHirmosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBHirmosTextBox.TabIndex = 18
        Me.CBHirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBHirmos", True))
        '
        'CBKinonikonTextBox
        '
        Me.CBKinonikonTextBox.Location = New System.Drawing.Point(264, 162)
        Me.CBKinonikonTextBox.Name = "CBKinonikonTextBox"
        Me.CBKinonikonTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBKinonikonTextBox.TabIndex = 19
        Me.CBKinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBKinonikon", True))
        '
        'CBPostComTextBox
        '
        Me.CBPostComTextBox.Location = New System.Drawing.Point(522, 162)
        Me.CBPostComTextBox.Name = "CBPostComTextBox"
        Me.CBPostComTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBPostComTextBox.TabIndex = 20
        Me.CBPostComTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBPostCom", True))
        '
        'CBApolysisTextBox
        '
        Me.CBApolysisTextBox.Location = New System.Drawing.Point(6, 188)
        Me.CBApolysisTextBox.Name = "CBApolysisTextBox"
        Me.CBApolysisTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBApolysisTextBox.TabIndex = 21
        Me.CBApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBApolysis", True))
        '
        'CBSpecialTextBox
        '
        Me.CBSpecialTextBox.Location = New System.Drawing.Point(264, 188)
        Me.CBSpecialTextBox.Name = "CBSpecialTextBox"
        Me.CBSpecialTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBSpecialTextBox.TabIndex = 22
        Me.CBSpecialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBSpecial", True))
        '
        'CBLiturgyTextBox
        '
        Me.CBLiturgyTextBox.Location = New System.Drawing.Point(522, 188)
        Me.CBLiturgyTextBox.Name = "CBLiturgyTextBox"
        Me.CBLiturgyTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBLiturgyTextBox.TabIndex = 23
        Me.CBLiturgyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBLiturgy", True))
        '
        'CBGMATextBox
        '
        Me.CBGMATextBox.Location = New System.Drawing.Point(6, 214)
        Me.CBGMATextBox.Name = "CBGMATextBox"
        Me.CBGMATextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBGMATextBox.TabIndex = 24
        Me.CBGMATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBGMA", True))
        '
        'CBOrthrosTextBox
        '
        Me.CBOrthrosTextBox.Location = New System.Drawing.Point(264, 214)
        Me.CBOrthrosTextBox.Name = "CBOrthrosTextBox"
        Me.CBOrthrosTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBOrthrosTextBox.TabIndex = 25
        Me.CBOrthrosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBOrthros", True))
        '
        'CBEpistleTextBox
        '
        Me.CBEpistleTextBox.Location = New System.Drawing.Point(522, 214)
        Me.CBEpistleTextBox.Name = "CBEpistleTextBox"
        Me.CBEpistleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEpistleTextBox.TabIndex = 26
        Me.CBEpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEpistle", True))
        '
        'CBGospelTextBox
        '
        Me.CBGospelTextBox.Location = New System.Drawing.Point(6, 240)
        Me.CBGospelTextBox.Name = "CBGospelTextBox"
        Me.CBGospelTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBGospelTextBox.TabIndex = 27
        Me.CBGospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBGospel", True))
        '
        'CBEmpty1TextBox
        '
        Me.CBEmpty1TextBox.Location = New System.Drawing.Point(264, 240)
        Me.CBEmpty1TextBox.Name = "CBEmpty1TextBox"
        Me.CBEmpty1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEmpty1TextBox.TabIndex = 28
        Me.CBEmpty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty1", True))
        '
        'CBEmpty2TextBox
        '
        Me.CBEmpty2TextBox.Location = New System.Drawing.Point(522, 240)
        Me.CBEmpty2TextBox.Name = "CBEmpty2TextBox"
        Me.CBEmpty2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEmpty2TextBox.TabIndex = 29
        Me.CBEmpty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty2", True))
        '
        'CBEmpty3TextBox
        '
        Me.CBEmpty3TextBox.Location = New System.Drawing.Point(6, 266)
        Me.CBEmpty3TextBox.Name = "CBEmpty3TextBox"
        Me.CBEmpty3TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEmpty3TextBox.TabIndex = 30
        Me.CBEmpty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty3", True))
        '
        'CBEmpty4TextBox
        '
        Me.CBEmpty4TextBox.Location = New System.Drawing.Point(264, 266)
        Me.CBEmpty4TextBox.Name = "CBEmpty4TextBox"
        Me.CBEmpty4TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEmpty4TextBox.TabIndex = 31
        Me.CBEmpty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty4", True))
        '
        'CBEmpty5TextBox
        '
        Me.CBEmpty5TextBox.Location = New System.Drawing.Point(522, 266)
        Me.CBEmpty5TextBox.Name = "CBEmpty5TextBox"
        Me.CBEmpty5TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEmpty5TextBox.TabIndex = 32
        Me.CBEmpty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty5", True))
        '
        'CBEmpty6TextBox
        '
        Me.CBEmpty6TextBox.Location = New System.Drawing.Point(6, 292)
        Me.CBEmpty6TextBox.Name = "CBEmpty6TextBox"
        Me.CBEmpty6TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEmpty6TextBox.TabIndex = 33
        Me.CBEmpty6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty6", True))
        '
        'CBEmpty7TextBox
        '
        Me.CBEmpty7TextBox.Location = New System.Drawing.Point(264, 292)
        Me.CBEmpty7TextBox.Name = "CBEmpty7TextBox"
        Me.CBEmpty7TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEmpty7TextBox.TabIndex = 34
        Me.CBEmpty7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty7", True))
        '
        'CBEmpty8TextBox
        '
        Me.CBEmpty8TextBox.Location = New System.Drawing.Point(522, 292)
        Me.CBEmpty8TextBox.Name = "CBEmpty8TextBox"
        Me.CBEmpty8TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEmpty8TextBox.TabIndex = 35
        Me.CBEmpty8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty8", True))
        '
        'CBEmpty9TextBox
        '
        Me.CBEmpty9TextBox.Location = New System.Drawing.Point(6, 318)
        Me.CBEmpty9TextBox.Name = "CBEmpty9TextBox"
        Me.CBEmpty9TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEmpty9TextBox.TabIndex = 36
        Me.CBEmpty9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty9", True))
        '
        'CBEmpty10TextBox
        '
        Me.CBEmpty10TextBox.Location = New System.Drawing.Point(264, 318)
        Me.CBEmpty10TextBox.Name = "CBEmpty10TextBox"
        Me.CBEmpty10TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEmpty10TextBox.TabIndex = 37
        Me.CBEmpty10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty10", True))
        '
        'CBEmpty11TextBox
        '
        Me.CBEmpty11TextBox.Location = New System.Drawing.Point(522, 318)
        Me.CBEmpty11TextBox.Name = "CBEmpty11TextBox"
        Me.CBEmpty11TextBox.Size = New System.Drawing.Size(250, 22)
        Me.CBEmpty11TextBox.TabIndex = 38
        Me.CBEmpty11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty11", True))
        '
        'CALidTextBox
        '
        Me.CALidTextBox.Location = New System.Drawing.Point(6, 344)
        Me.CALidTextBox.Name = "CALidTextBox"
        Me.CALidTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CALidTextBox.TabIndex = 39
        Me.CALidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "CALid", True))
        '
        'MenaionQTextBox
        '
        Me.MenaionQTextBox.Location = New System.Drawing.Point(264, 344)
        Me.MenaionQTextBox.Name = "MenaionQTextBox"
        Me.MenaionQTextBox.Size = New System.Drawing.Size(250, 22)
        Me.MenaionQTextBox.TabIndex = 40
        Me.MenaionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "MenaionQ", True))
        '
        'TriodionQTextBox
        '
        Me.TriodionQTextBox.Location = New System.Drawing.Point(522, 344)
        Me.TriodionQTextBox.Name = "TriodionQTextBox"
        Me.TriodionQTextBox.Size = New System.Drawing.Size(250, 22)
        Me.TriodionQTextBox.TabIndex = 41
        Me.TriodionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "TriodionQ", True))
        '
        'AfterCrossQTextBox
        '
        Me.AfterCrossQTextBox.Location = New System.Drawing.Point(6, 370)
        Me.AfterCrossQTextBox.Name = "AfterCrossQTextBox"
        Me.AfterCrossQTextBox.Size = New System.Drawing.Size(250, 22)
        Me.AfterCrossQTextBox.TabIndex = 42
        Me.AfterCrossQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "AfterCrossQ", True))
        '
        'DayQTextBox
        '
        Me.DayQTextBox.Location = New System.Drawing.Point(264, 370)
        Me.DayQTextBox.Name = "DayQTextBox"
        Me.DayQTextBox.Size = New System.Drawing.Size(250, 22)
        Me.DayQTextBox.TabIndex = 43
        Me.DayQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "DayQ", True))
        '
        'LiturgyCALTextBox
        '
        Me.LiturgyCALTextBox.Location = New System.Drawing.Point(522, 370)
        Me.LiturgyCALTextBox.Name = "LiturgyCALTextBox"
        Me.LiturgyCALTextBox.Size = New System.Drawing.Size(250, 22)
        Me.LiturgyCALTextBox.TabIndex = 44
        Me.LiturgyCALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "LiturgyCAL", True))
        '
        'IsozikonCALTextBox
        '
        Me.IsozikonCALTextBox.Location = New System.Drawing.Point(6, 396)
        Me.IsozikonCALTextBox.Name = "IsozikonCALTextBox"
        Me.IsozikonCALTextBox.Size = New System.Drawing.Size(250, 22)
        Me.IsozikonCALTextBox.TabIndex = 45
        Me.IsozikonCALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "IsozikonCAL", True))
        '
        'KondakionCALTextBox
        '
        Me.KondakionCALTextBox.Location = New System.Drawing.Point(264, 396)
        Me.KondakionCALTextBox.Name = "KondakionCALTextBox"
        Me.KondakionCALTextBox.Size = New System.Drawing.Size(250, 22)
        Me.KondakionCALTextBox.TabIndex = 46
        Me.KondakionCALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "KondakionCAL", True))
        '
        'TrisagionQTextBox
        '
        Me.TrisagionQTextBox.Location = New System.Drawing.Point(522, 396)
        Me.TrisagionQTextBox.Name = "TrisagionQTextBox"
        Me.TrisagionQTextBox.Size = New System.Drawing.Size(250, 22)
        Me.TrisagionQTextBox.TabIndex = 47
        Me.TrisagionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "TrisagionQ", True))
        '
        'HirmosCalTextBox
        '
        Me.HirmosCalTextBox.Location = New System.Drawing.Point(6, 422)
        Me.HirmosCalTextBox.Name = "HirmosCalTextBox"
        Me.HirmosCalTextBox.Size = New System.Drawing.Size(250, 22)
        Me.HirmosCalTextBox.TabIndex = 48
        Me.HirmosCalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "HirmosCal", True))
        '
        'ApolysisCALTextBox
        '
        Me.ApolysisCALTextBox.Location = New System.Drawing.Point(264, 422)
        Me.ApolysisCALTextBox.Name = "ApolysisCALTextBox"
        Me.ApolysisCALTextBox.Size = New System.Drawing.Size(250, 22)
        Me.ApolysisCALTextBox.TabIndex = 49
        Me.ApolysisCALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "ApolysisCAL", True))
        '
        'AscetismCALTextBox
        '
        Me.AscetismCALTextBox.Location = New System.Drawing.Point(522, 422)
        Me.AscetismCALTextBox.Name = "AscetismCALTextBox"
        Me.AscetismCALTextBox.Size = New System.Drawing.Size(250, 22)
        Me.AscetismCALTextBox.TabIndex = 50
        Me.AscetismCALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "AscetismCAL", True))
        '
        'RecordDateDateTimePicker
        '
        Me.RecordDateDateTimePicker.Location = New System.Drawing.Point(6, 448)
        Me.RecordDateDateTimePicker.Name = "RecordDateDateTimePicker"
        Me.RecordDateDateTimePicker.Size = New System.Drawing.Size(250, 22)
        Me.RecordDateDateTimePicker.TabIndex = 51
        Me.RecordDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SimilarCodeTankBindingSource, "RecordDate", True))
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.LOGIndexTextBox)
        Me.TabPage8.Controls.Add(Me.LOGDateTextBox)
        Me.TabPage8.Controls.Add(Me.LOGTimeTextBox)
        Me.TabPage8.Controls.Add(Me.LOGUserNameTextBox)
        Me.TabPage8.Controls.Add(Me.LOGPCNameTextBox)
        Me.TabPage8.Controls.Add(Me.LOGOSTextBox)
        Me.TabPage8.Controls.Add(Me.LOGVersionTextBox)
        Me.TabPage8.Controls.Add(Me.LOGPlatformTextBox)
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(792, 790)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = "PAGE 8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'LOGIndexTextBox
        '
        Me.LOGIndexTextBox.Location = New System.Drawing.Point(6, 6)
        Me.LOGIndexTextBox.Name = "LOGIndexTextBox"
        Me.LOGIndexTextBox.Size = New System.Drawing.Size(250, 22)
        Me.LOGIndexTextBox.TabIndex = 0
        Me.LOGIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGIndex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'LOGDateTextBox
        '
        Me.LOGDateTextBox.Location = New System.Drawing.Point(264, 6)
        Me.LOGDateTextBox.Name = "LOGDateTextBox"
        Me.LOGDateTextBox.Size = New System.Drawing.Size(250, 22)
        Me.LOGDateTextBox.TabIndex = 1
        Me.LOGDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'LOGTimeTextBox
        '
        Me.LOGTimeTextBox.Location = New System.Drawing.Point(522, 6)
        Me.LOGTimeTextBox.Name = "LOGTimeTextBox"
        Me.LOGTimeTextBox.Size = New System.Drawing.Size(250, 22)
        Me.LOGTimeTextBox.TabIndex = 2
        Me.LOGTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'LOGUserNameTextBox
        '
        Me.LOGUserNameTextBox.Location = New System.Drawing.Point(6, 32)
        Me.LOGUserNameTextBox.Name = "LOGUserNameTextBox"
        Me.LOGUserNameTextBox.Size = New System.Drawing.Size(250, 22)
        Me.LOGUserNameTextBox.TabIndex = 3
        Me.LOGUserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGUserName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'LOGPCNameTextBox
        '
        Me.LOGPCNameTextBox.Location = New System.Drawing.Point(264, 32)
        Me.LOGPCNameTextBox.Name = "LOGPCNameTextBox"
        Me.LOGPCNameTextBox.Size = New System.Drawing.Size(250, 22)
        Me.LOGPCNameTextBox.TabIndex = 4
        Me.LOGPCNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGPCName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'LOGOSTextBox
        '
        Me.LOGOSTextBox.Location = New System.Drawing.Point(522, 32)
        Me.LOGOSTextBox.Name = "LOGOSTextBox"
        Me.LOGOSTextBox.Size = New System.Drawing.Size(250, 22)
        Me.LOGOSTextBox.TabIndex = 5
        Me.LOGOSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGOS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'LOGVersionTextBox
        '
        Me.LOGVersionTextBox.Location = New System.Drawing.Point(6, 58)
        Me.LOGVersionTextBox.Name = "LOGVersionTextBox"
        Me.LOGVersionTextBox.Size = New System.Drawing.Size(250, 22)
        Me.LOGVersionTextBox.TabIndex = 6
        Me.LOGVersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGVersion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'LOGPlatformTextBox
        '
        Me.LOGPlatformTextBox.Location = New System.Drawing.Point(264, 58)
        Me.LOGPlatformTextBox.Name = "LOGPlatformTextBox"
        Me.LOGPlatformTextBox.Size = New System.Drawing.Size(250, 22)
        Me.LOGPlatformTextBox.TabIndex = 7
        Me.LOGPlatformTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGPlatform", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox1.TabIndex = 0
        '
        'overlaypanel
        '
        Me.overlaypanel.Controls.Add(Me.PictureBox1)
        Me.overlaypanel.BackColor = System.Drawing.Color.White
        Me.overlaypanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.overlaypanel.Visible = False
        Me.overlaypanel.Location = New System.Drawing.Point(0, 0)
        Me.overlaypanel.Name = "overlaypanel"
        Me.overlaypanel.Size = New System.Drawing.Size(100, 100)
        Me.overlaypanel.TabIndex = 16
        '
        'BackgroundWorker1
        '
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "CHOOSE THE FOLDER FOR THE CALENDAR"
        '
        'HeadForm
        '
        Me.ClientSize = New System.Drawing.Size(804, 841)
        Me.Controls.Add(Me.overlaypanel)
        Me.Controls.Add(Me.DatePicker)
        Me.Controls.Add(Me.OPENCLOSEtabs)
        Me.Controls.Add(Me.MinusOneYear)
        Me.Controls.Add(Me.MinusOneWeek)
        Me.Controls.Add(Me.MinusOneDay)
        Me.Controls.Add(Me.PlusOneDay)
        Me.Controls.Add(Me.PlusOneWeek)
        Me.Controls.Add(Me.PlusOneYear)
        Me.Controls.Add(Me.Coordinate)
        Me.Controls.Add(Me.PRINTtypiconBTN)
        Me.Controls.Add(Me.PRINTcalendarBTN)
        Me.Controls.Add(Me.HeaderText)
        Me.Controls.Add(Me.TypiconRules)
        Me.Controls.Add(Me.DayPanel)
        Me.Controls.Add(Me.TypiconRichTextBox)
        Me.Controls.Add(Me.MainTabControl)
        Me.MaximumSize = New System.Drawing.Size(1640, 880)
        Me.MinimumSize = New System.Drawing.Size(820, 880)
        Me.Name = "HeadForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TYPICON"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimilarCodeTankBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOGUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRISAGIONtextBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckerBoardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalculatedTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EothenaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OCTOECHOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedDailyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SStReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedSSatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialSaturdayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSnReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedSSunBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialSunBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AfterCrossBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TvReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedTriodionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MvReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkMenaionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedMenaionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TriodionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenaionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nordedor_QualeNorDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nordedor_QualeNorDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nordedor_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.overlaypanel.ResumeLayout(False)
        Me.DayPanel.ResumeLayout(False)
        Me.CalendarPanel.ResumeLayout(False)
        Me.CalendarPanel.PerformLayout()
        Me.MainTabControl.ResumeLayout(False)
        Me.TabPageFEASTS.ResumeLayout(False)
        Me.TabPageFEASTS.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents Nordedor_QualeNorDataSet As Global.MelvoTor.nordedor_QualeNorDataSet
    Friend WithEvents MenaionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MenaionTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.MenaionTableAdapter
    Friend WithEvents TableAdapterManager As MelvoTor.nordedor_QualeNorDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TriodionTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.TriodionTableAdapter
    Friend WithEvents TriodionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DayPanel As Panel
    Friend WithEvents CalendarOrthrosBox As TextBox
    Friend WithEvents CalendarBoxMIDDLE As TextBox
    Friend WithEvents CalendarBoxBOTTOM As TextBox
    Friend WithEvents CalendarEpistleBox As TextBox
    Friend WithEvents CalendarGospelBox As TextBox
    Friend WithEvents CalendarPanel As Panel
    Friend WithEvents DatePicker As DateTimePicker
    Friend WithEvents MinusOneWeek As Button
    Friend WithEvents PlusOneYear As Button
    Friend WithEvents PlusOneWeek As Button
    Friend WithEvents MinusOneDay As Button
    Friend WithEvents PlusOneDay As Button
    Friend WithEvents MinusOneYear As Button
    Friend WithEvents Coordinate As Button
    Friend WithEvents HeaderText As TextBox
    Friend WithEvents DetailedMenaionTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.DetailedMenaionTableAdapter
    Friend WithEvents DetailedMenaionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WorkMenaionTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.WorkMenaionTableAdapter
    Friend WithEvents WorkMenaionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MvReadingsTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.mvReadingsTableAdapter
    Friend WithEvents MvReadingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailedTriodionTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.DetailedTriodionTableAdapter
    Friend WithEvents DetailedTriodionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TvReadingsTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.tvReadingsTableAdapter
    Friend WithEvents TvReadingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AfterCrossTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.AfterCrossTableAdapter
    Friend WithEvents AfterCrossBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpecialSunTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.SpecialSunTableAdapter
    Friend WithEvents SpecialSunBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailedSSunTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.DetailedSSunTableAdapter
    Friend WithEvents DetailedSSunBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SSnReadingsTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.SSnReadingsTableAdapter
    Friend WithEvents SSnReadingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpecialSaturdayTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.SpecialSaturdayTableAdapter
    Friend WithEvents SpecialSaturdayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailedSSatTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.DetailedSSatTableAdapter
    Friend WithEvents DetailedSSatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SStReadingsTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.SStReadingsTableAdapter
    Friend WithEvents SStReadingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DailyTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.DailyTableAdapter
    Friend WithEvents DailyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailedDailyTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.DetailedDailyTableAdapter
    Friend WithEvents DetailedDailyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OCTOECHOSTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.OCTOECHOSTableAdapter
    Friend WithEvents OCTOECHOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EothenaTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.EothenaTableAdapter
    Friend WithEvents EothenaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CalculatedTableTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.CalculatedTableTableAdapter
    Friend WithEvents CalculatedTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckerBoardTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.CheckerBoardTableAdapter
    Friend WithEvents CheckerBoardBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TRISAGIONtextTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.TRISAGIONtextTableAdapter
    Friend WithEvents TRISAGIONtextBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOGUsersTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.LOGUsersTableAdapter
    Friend WithEvents LOGUsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SimilarCodeTankTableAdapter As MelvoTor.nordedor_QualeNorDataSetTableAdapters.SimilarCodeTankTableAdapter
    Friend WithEvents SimilarCodeTankBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents overlaypanel As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents CalendarToneBox As TextBox
    Friend WithEvents PRINTtypiconBTN As Button
    Friend WithEvents OctaveMarker As Label
    Friend WithEvents Nordedor_QualeNorDataSet1 As MelvoTor.nordedor_QualeNorDataSet
    Friend WithEvents TypiconRichTextBox As MelvoTor.myRichTextBoxEx
    Friend WithEvents PRINTcalendarBTN As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents Nordedor_QualeNorDataSet2 As MelvoTor.nordedor_QualeNorDataSet
    Friend WithEvents OPENCLOSEtabs As Button
    Friend WithEvents TabPageFEASTS As TabPage
    Friend WithEvents SSUN_FeastTextBox As TextBox
    Friend WithEvents SSUN_ClassTextBox As TextBox
    Friend WithEvents AC_FeastTextBox As TextBox
    Friend WithEvents AC_ClassTextBox As TextBox
    Friend WithEvents T_FeastTextBox As TextBox
    Friend WithEvents T_ClassTextBox As TextBox
    Friend WithEvents M_FeastTextBox As TextBox
    Friend WithEvents M_ClassTextBox As TextBox
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents LOGIndexTextBox As TextBox
    Friend WithEvents LOGDateTextBox As TextBox
    Friend WithEvents LOGTimeTextBox As TextBox
    Friend WithEvents LOGUserNameTextBox As TextBox
    Friend WithEvents LOGPCNameTextBox As TextBox
    Friend WithEvents LOGOSTextBox As TextBox
    Friend WithEvents LOGVersionTextBox As TextBox
    Friend WithEvents LOGPlatformTextBox As TextBox
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents IndexTextBox1 As TextBox
    Friend WithEvents SimilarCodeTextBox As TextBox
    Friend WithEvents IndexTextBox As TextBox
    Friend WithEvents TrisagionINDEXTextBox As TextBox
    Friend WithEvents TrisagionTXTTextBox As TextBox
    Friend WithEvents CBIdTextBox As TextBox
    Friend WithEvents CBMenaionQTextBox As TextBox
    Friend WithEvents CBTriodionQTextBox As TextBox
    Friend WithEvents CBAfterCrossQTextBox As TextBox
    Friend WithEvents CBDayQTextBox As TextBox
    Friend WithEvents CBTrop1TextBox As TextBox
    Friend WithEvents CBTrop2TextBox As TextBox
    Friend WithEvents CBTrop3TextBox As TextBox
    Friend WithEvents CBTitularTextBox As TextBox
    Friend WithEvents CBKondakionTextBox As TextBox
    Friend WithEvents CBAntiphonsTextBox As TextBox
    Friend WithEvents CBIsodhikonTextBox As TextBox
    Friend WithEvents CBTrisagionTextBox As TextBox
    Friend WithEvents CBHirmosTextBox As TextBox
    Friend WithEvents CBKinonikonTextBox As TextBox
    Friend WithEvents CBPostComTextBox As TextBox
    Friend WithEvents CBApolysisTextBox As TextBox
    Friend WithEvents CBSpecialTextBox As TextBox
    Friend WithEvents CBLiturgyTextBox As TextBox
    Friend WithEvents CBGMATextBox As TextBox
    Friend WithEvents CBOrthrosTextBox As TextBox
    Friend WithEvents CBEpistleTextBox As TextBox
    Friend WithEvents CBGospelTextBox As TextBox
    Friend WithEvents CBEmpty1TextBox As TextBox
    Friend WithEvents CBEmpty2TextBox As TextBox
    Friend WithEvents CBEmpty3TextBox As TextBox
    Friend WithEvents CBEmpty4TextBox As TextBox
    Friend WithEvents CBEmpty5TextBox As TextBox
    Friend WithEvents CBEmpty6TextBox As TextBox
    Friend WithEvents CBEmpty7TextBox As TextBox
    Friend WithEvents CBEmpty8TextBox As TextBox
    Friend WithEvents CBEmpty9TextBox As TextBox
    Friend WithEvents CBEmpty10TextBox As TextBox
    Friend WithEvents CBEmpty11TextBox As TextBox
    Friend WithEvents CALidTextBox As TextBox
    Friend WithEvents MenaionQTextBox As TextBox
    Friend WithEvents TriodionQTextBox As TextBox
    Friend WithEvents AfterCrossQTextBox As TextBox
    Friend WithEvents DayQTextBox As TextBox
    Friend WithEvents LiturgyCALTextBox As TextBox
    Friend WithEvents IsozikonCALTextBox As TextBox
    Friend WithEvents KondakionCALTextBox As TextBox
    Friend WithEvents TrisagionQTextBox As TextBox
    Friend WithEvents HirmosCalTextBox As TextBox
    Friend WithEvents ApolysisCALTextBox As TextBox
    Friend WithEvents AscetismCALTextBox As TextBox
    Friend WithEvents RecordDateDateTimePicker As DateTimePicker
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents EO_IndexTextBox As TextBox
    Friend WithEvents EO_ReferenceTextBox As TextBox
    Friend WithEvents EO_Orthros_GospelTextBox As TextBox
    Friend WithEvents EO_Orthros_Gospel_TextTextBox As TextBox
    Friend WithEvents OCTO_IndexTextBox As TextBox
    Friend WithEvents OCTO_TroparionTextBox As TextBox
    Friend WithEvents OCTO_HypacoiTextBox As TextBox
    Friend WithEvents OCTO_TheotokionTextBox As TextBox
    Friend WithEvents OCTO_KondakionTextBox As TextBox
    Friend WithEvents OCTO_ProkimenonTextBox As TextBox
    Friend WithEvents OCTO_AlleluiaTextBox As TextBox
    Friend WithEvents OCTO_KinonikonTextBox As TextBox
    Friend WithEvents OCTO_ApolysisTextBox As TextBox
    Friend WithEvents OCTO_TroparionTextTextBox As TextBox
    Friend WithEvents OCTO_AntiphonsTEXTTextBox As TextBox
    Friend WithEvents OCTO_AntiphonsPRAYERTextBox As TextBox
    Friend WithEvents DD_IndexTextBox As TextBox
    Friend WithEvents DD_Antiphons_PrayerTextBox As TextBox
    Friend WithEvents DD_AntiphonsTextBox As TextBox
    Friend WithEvents DD_IsozikonTextBox As TextBox
    Friend WithEvents DD_Troparion1TextBox As TextBox
    Friend WithEvents DD_Troparion2TextBox As TextBox
    Friend WithEvents DD_TheotokionTextBox As TextBox
    Friend WithEvents DD_Kondakion1TextBox As TextBox
    Friend WithEvents DD_Kondakion2TextBox As TextBox
    Friend WithEvents DD_TrisagionTextBox As TextBox
    Friend WithEvents DD_ProkimenonTextBox As TextBox
    Friend WithEvents DD_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents DD_AlleluiaTextBox As TextBox
    Friend WithEvents DD_Liturgy_GospelTextBox As TextBox
    Friend WithEvents DD_HirmosTextBox As TextBox
    Friend WithEvents DD_KinonikonTextBox As TextBox
    Friend WithEvents DD_Post_CommunionTextBox As TextBox
    Friend WithEvents DD_ApolysisTextBox As TextBox
    Friend WithEvents D_IndexTextBox As TextBox
    Friend WithEvents D_ReferenceTextBox As TextBox
    Friend WithEvents D_Antiphons_PrayerTextBox As TextBox
    Friend WithEvents D_AntiphonsTextBox As TextBox
    Friend WithEvents D_IsozikonTextBox As TextBox
    Friend WithEvents D_Troparion1TextBox As TextBox
    Friend WithEvents D_Troparion2TextBox As TextBox
    Friend WithEvents D_TheotokionTextBox As TextBox
    Friend WithEvents D_Kondakion1TextBox As TextBox
    Friend WithEvents D_Kondakion2TextBox As TextBox
    Friend WithEvents D_TrisagionTextBox As TextBox
    Friend WithEvents D_ProkimenonTextBox As TextBox
    Friend WithEvents D_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents D_AlleluiaTextBox As TextBox
    Friend WithEvents D_Liturgy_GospelTextBox As TextBox
    Friend WithEvents D_HirmosTextBox As TextBox
    Friend WithEvents D_KinonikonTextBox As TextBox
    Friend WithEvents D_Post_CommunionTextBox As TextBox
    Friend WithEvents D_ApolysisTextBox As TextBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents SStIndexTextBox As TextBox
    Friend WithEvents SStReading1TextBox As TextBox
    Friend WithEvents SStReading2TextBox As TextBox
    Friend WithEvents SStReading3TextBox As TextBox
    Friend WithEvents SStReading4TextBox As TextBox
    Friend WithEvents SStReading5TextBox As TextBox
    Friend WithEvents SStReading6TextBox As TextBox
    Friend WithEvents SStReading7TextBox As TextBox
    Friend WithEvents SStReading8TextBox As TextBox
    Friend WithEvents SStReading9TextBox As TextBox
    Friend WithEvents DSt_IndexTextBox As TextBox
    Friend WithEvents DSt_AntiphonsTextBox As TextBox
    Friend WithEvents DSt_IsozikonTextBox As TextBox
    Friend WithEvents DSt_Troparion1TextBox As TextBox
    Friend WithEvents DSt_Troparion2TextBox As TextBox
    Friend WithEvents DSt_Troparion3TextBox As TextBox
    Friend WithEvents DSt_Kondakion1TextBox As TextBox
    Friend WithEvents DSt_Kondakion2TextBox As TextBox
    Friend WithEvents DSt_TrisagionTextBox As TextBox
    Friend WithEvents DSt_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents DSt_Liturgy_GospelTextBox As TextBox
    Friend WithEvents DSt_HirmosTextBox As TextBox
    Friend WithEvents DSt_KinonikonTextBox As TextBox
    Friend WithEvents DSt_ApolysisTextBox As TextBox
    Friend WithEvents DSt_Field1TextBox As TextBox
    Friend WithEvents DSt_Field2TextBox As TextBox
    Friend WithEvents DSt_Field3TextBox As TextBox
    Friend WithEvents SSAT_IndexTextBox As TextBox
    Friend WithEvents SSAT_ReferenceTextBox As TextBox
    Friend WithEvents SSAT_Orthros_GospelTextBox As TextBox
    Friend WithEvents SSAT_Liturgy_TypeTextBox As TextBox
    Friend WithEvents SSAT_AntiphonsTextBox As TextBox
    Friend WithEvents SSAT_IsozikonTextBox As TextBox
    Friend WithEvents SSAT_Troparion1TextBox As TextBox
    Friend WithEvents SSAT_Troparion2TextBox As TextBox
    Friend WithEvents SSAT_Troparion3TextBox As TextBox
    Friend WithEvents SSAT_Kondakion1TextBox As TextBox
    Friend WithEvents SSAT_Kondakion2TextBox As TextBox
    Friend WithEvents SSAT_TrisagionTextBox As TextBox
    Friend WithEvents SSAT_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents SSAT_Liturgy_GospelTextBox As TextBox
    Friend WithEvents SSAT_HirmosTextBox As TextBox
    Friend WithEvents SSAT_KinonikonTextBox As TextBox
    Friend WithEvents SSAT_Post_CommunionTextBox As TextBox
    Friend WithEvents SSAT_ApolysisTextBox As TextBox
    Friend WithEvents SSAT_Special_BlessingsTextBox As TextBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents SSnIndexTextBox As TextBox
    Friend WithEvents SSnReading1TextBox As TextBox
    Friend WithEvents SSnReading2TextBox As TextBox
    Friend WithEvents SSnReading3TextBox As TextBox
    Friend WithEvents SSnReading4TextBox As TextBox
    Friend WithEvents SSnReading5TextBox As TextBox
    Friend WithEvents SSnReading6TextBox As TextBox
    Friend WithEvents SSnReading7TextBox As TextBox
    Friend WithEvents SSnReading8TextBox As TextBox
    Friend WithEvents SSnReading9TextBox As TextBox
    Friend WithEvents DSS_IndexTextBox As TextBox
    Friend WithEvents DSS_AntiphonsTextBox As TextBox
    Friend WithEvents DSS_IsozikonTextBox As TextBox
    Friend WithEvents DSS_Troparion1TextBox As TextBox
    Friend WithEvents DSS_Troparion2TextBox As TextBox
    Friend WithEvents DSS_Troparion3TextBox As TextBox
    Friend WithEvents DSS_Kondakion1TextBox As TextBox
    Friend WithEvents DSS_Kondakion2TextBox As TextBox
    Friend WithEvents DSS_TrisagionTextBox As TextBox
    Friend WithEvents DSS_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents DSS_Liturgy_GospelTextBox As TextBox
    Friend WithEvents DSS_HirmosTextBox As TextBox
    Friend WithEvents DSS_KinonikonTextBox As TextBox
    Friend WithEvents DSS_ApolysisTextBox As TextBox
    Friend WithEvents DSS_Field1TextBox As TextBox
    Friend WithEvents DSS_Field2TextBox As TextBox
    Friend WithEvents DSS_Field3TextBox As TextBox
    Friend WithEvents SSUN_IndexTextBox As TextBox
    Friend WithEvents SSUN_ReferenceTextBox As TextBox
    Friend WithEvents SSUN_Orthros_GospelTextBox As TextBox
    Friend WithEvents SSUN_Liturgy_TypeTextBox As TextBox
    Friend WithEvents SSUN_AntiphonsTextBox As TextBox
    Friend WithEvents SSUN_IsozikonTextBox As TextBox
    Friend WithEvents SSUN_Troparion1TextBox As TextBox
    Friend WithEvents SSUN_Troparion2TextBox As TextBox
    Friend WithEvents SSUN_Troparion3TextBox As TextBox
    Friend WithEvents SSUN_Kondakion1TextBox As TextBox
    Friend WithEvents SSUN_Kondakion2TextBox As TextBox
    Friend WithEvents SSUN_TrisagionTextBox As TextBox
    Friend WithEvents SSUN_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents SSUN_Liturgy_GospelTextBox As TextBox
    Friend WithEvents SSUN_HirmosTextBox As TextBox
    Friend WithEvents SSUN_KinonikonTextBox As TextBox
    Friend WithEvents SSUN_Post_CommunionTextBox As TextBox
    Friend WithEvents SSUN_ApolysisTextBox As TextBox
    Friend WithEvents SSUN_Special_BlessingsTextBox As TextBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents AC_IndexTextBox As TextBox
    Friend WithEvents AC_ReferenceTextBox As TextBox
    Friend WithEvents AC_Short_NameTextBox As TextBox
    Friend WithEvents AC_DescriptionTextBox As TextBox
    Friend WithEvents AC_Liturgy_GospelTextBox As TextBox
    Friend WithEvents AC_Gospel_TextTextBox As TextBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TriodionCross As TextBox
    Friend WithEvents TvIndexTextBox As TextBox
    Friend WithEvents TvReading1TextBox As TextBox
    Friend WithEvents TvReading2TextBox As TextBox
    Friend WithEvents TvReading3TextBox As TextBox
    Friend WithEvents TvReading4TextBox As TextBox
    Friend WithEvents TvReading5TextBox As TextBox
    Friend WithEvents TvReading6TextBox As TextBox
    Friend WithEvents TvReading7TextBox As TextBox
    Friend WithEvents TvReading8TextBox As TextBox
    Friend WithEvents TvReading9TextBox As TextBox
    Friend WithEvents Dt_IndexTextBox As TextBox
    Friend WithEvents Dt_AntiphonsTextBox As TextBox
    Friend WithEvents Dt_IsozikonTextBox As TextBox
    Friend WithEvents Dt_Troparion1TextBox As TextBox
    Friend WithEvents Dt_Troparion2TextBox As TextBox
    Friend WithEvents Dt_Troparion3TextBox As TextBox
    Friend WithEvents Dt_Kondakion1TextBox As TextBox
    Friend WithEvents Dt_Kondakion2TextBox As TextBox
    Friend WithEvents Dt_TrisagionTextBox As TextBox
    Friend WithEvents Dt_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents Dt_Liturgy_GospelTextBox As TextBox
    Friend WithEvents Dt_HirmosTextBox As TextBox
    Friend WithEvents Dt_KinonikonTextBox As TextBox
    Friend WithEvents Dt_ApolysisTextBox As TextBox
    Friend WithEvents Dt_Field1TextBox As TextBox
    Friend WithEvents Dt_Field2TextBox As TextBox
    Friend WithEvents Dt_Field3TextBox As TextBox
    Friend WithEvents T_IndexTextBox As TextBox
    Friend WithEvents T_ReferenceTextBox As TextBox
    Friend WithEvents T_Orthros_GospelTextBox As TextBox
    Friend WithEvents T_Liturgy_TypeTextBox As TextBox
    Friend WithEvents T_AntiphonsTextBox As TextBox
    Friend WithEvents T_IsozikonTextBox As TextBox
    Friend WithEvents T_Troparion1TextBox As TextBox
    Friend WithEvents T_Troparion2TextBox As TextBox
    Friend WithEvents T_Troparion3TextBox As TextBox
    Friend WithEvents T_Kondakion1TextBox As TextBox
    Friend WithEvents T_Kondakion2TextBox As TextBox
    Friend WithEvents T_TrisagionTextBox As TextBox
    Friend WithEvents T_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents T_Liturgy_GospelTextBox As TextBox
    Friend WithEvents T_HirmosTextBox As TextBox
    Friend WithEvents T_KinonikonTextBox As TextBox
    Friend WithEvents T_Post_CommunionTextBox As TextBox
    Friend WithEvents T_ApolysisTextBox As TextBox
    Friend WithEvents T_Special_BlessingsTextBox As TextBox
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents SaveMenaion As Button
    Friend WithEvents MvIndexTextBox As TextBox
    Friend WithEvents MvReading1TextBox As TextBox
    Friend WithEvents MvReading2TextBox As TextBox
    Friend WithEvents MvReading3TextBox As TextBox
    Friend WithEvents MvReading4TextBox As TextBox
    Friend WithEvents MvReading5TextBox As TextBox
    Friend WithEvents MvReading6TextBox As TextBox
    Friend WithEvents MvReading7TextBox As TextBox
    Friend WithEvents MvReading8TextBox As TextBox
    Friend WithEvents MvReading9TextBox As TextBox
    Friend WithEvents IdTextBox As TextBox
    Friend WithEvents CellengthTextBox As TextBox
    Friend WithEvents MENAIONshortFEAST As TextBox
    Friend WithEvents TransplantedFEAST As TextBox
    Friend WithEvents ClassFeastTextBox As TextBox
    Friend WithEvents SynaxarionTextBox As TextBox
    Friend WithEvents DM_IndexTextBox As TextBox
    Friend WithEvents DM_AntiphonsTextBox As TextBox
    Friend WithEvents DM_IsozikonTextBox As TextBox
    Friend WithEvents DM_Troparion1TextBox As TextBox
    Friend WithEvents DM_Troparion2TextBox As TextBox
    Friend WithEvents DM_Troparion3TextBox As TextBox
    Friend WithEvents DM_Kondakion1TextBox As TextBox
    Friend WithEvents DM_Kondakion2TextBox As TextBox
    Friend WithEvents DM_TrisagionTextBox As TextBox
    Friend WithEvents DM_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents DM_Liturgy_GospelTextBox As TextBox
    Friend WithEvents DM_HirmosTextBox As TextBox
    Friend WithEvents DM_KinonikonTextBox As TextBox
    Friend WithEvents DM_ApolysisTextBox As TextBox
    Friend WithEvents DM_Field1TextBox As TextBox
    Friend WithEvents DM_Field2TextBox As TextBox
    Friend WithEvents DM_Field3TextBox As TextBox
    Friend WithEvents M_IndexTextBox As TextBox
    Friend WithEvents M_ReferenceTextBox As TextBox
    Friend WithEvents M_Orthros_GospelTextBox As TextBox
    Friend WithEvents M_Liturgy_TypeTextBox As TextBox
    Friend WithEvents M_AntiphonsTextBox As TextBox
    Friend WithEvents M_IsozikonTextBox As TextBox
    Friend WithEvents M_Troparion1TextBox As TextBox
    Friend WithEvents M_Troparion2TextBox As TextBox
    Friend WithEvents M_Troparion3TextBox As TextBox
    Friend WithEvents M_Kondakion1TextBox As TextBox
    Friend WithEvents M_Kondakion2TextBox As TextBox
    Friend WithEvents M_TrisagionTextBox As TextBox
    Friend WithEvents M_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents M_Liturgy_GospelTextBox As TextBox
    Friend WithEvents M_HirmosTextBox As TextBox
    Friend WithEvents M_KinonikonTextBox As TextBox
    Friend WithEvents M_Post_CommunionTextBox As TextBox
    Friend WithEvents M_ApolysisTextBox As TextBox
    Friend WithEvents M_Special_BlessingsTextBox As TextBox
    Friend WithEvents MainTabControl As TabControl
    Friend WithEvents SSAT_FeastTextBox As TextBox
    Friend WithEvents SSAT_ClassTextBox As TextBox
    Friend WithEvents TypiconRules As TextBox
    Friend WithEvents SSUN_ClassLabel As Label
    Friend WithEvents M_ClassLabel As Label
    Friend WithEvents M_FeastLabel As Label
    Friend WithEvents T_ClassLabel As Label
    Friend WithEvents T_FeastLabel As Label
    Friend WithEvents AC_FeastLabel As Label
    Friend WithEvents AC_ClassLabel As Label
    Friend WithEvents SSUN_FeastLabel As Label
    Friend WithEvents SSAT_FeastLabel As Label
    Friend WithEvents SSAT_ClassLabel As Label

End Class
