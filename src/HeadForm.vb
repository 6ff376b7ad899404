' Gates start-up behind network availability, a data-keeping consent dialog, a password prompt and
' a version check against the database, then logs a usage row and fills the dataset tables on a
' background worker behind an overlay. When the worker completes, the binding sources are turned
' back on and the date picker is set to today. That change starts DatePicker_ValueChanged. It
' calls COMPUTE_CYCLES to turn the date into calendar, Triodion, after-Cross, weekday, Eothina and
' tone indexes and to filter every binding source by them, then writes the day's service into
' TypiconRichTextBox. Module-level values such as EnteredPassword, EnteredEmail, CalendarIndex and
' TriodionIndex carry state between these methods, so their order matters.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports System.Globalization
Partial Public Class HeadForm
    Inherits Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each failed gate ends in Me.Close: no network, consent not given, a short or cancelled
    ''' password, or a version mismatch. The form stays open only on the MASTER path or when the
    ''' database version equals Application.ProductVersion.
    ''' </summary>
    Private Sub HeadForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If CheckWIFI() = True Then

            ' The flag is cleared first so that only a True set during this modal dialog lets
            ' loading continue.
            AcceptKEEPINGYourDATA = False
            KEEPINGYourDATAWarning.ShowDialog()

            If AcceptKEEPINGYourDATA = True Then
                Me.Size = MinimumSize
                Me.Text = My.Application.Info.Copyright & " - Version " & Application.ProductVersion
                EnteredPassword = Nothing

                If CHECK_PASSWORD() = True Then

                    ' RESET_TABS runs before CheckVERSION and NEWlogENTRY, which read and write
                    ' text boxes that may sit on other tab pages.
                    RESET_TABS()

                    ' CHECK_PASSWORD already cut EnteredPassword to six characters, so an entry
                    ' like "masterkey" becomes "master" and matches here. This path skips both the
                    ' version check and the log entry.
                    If EnteredPassword.ToUpper = "MASTER" Then
                        LoadingAsync()

                    ElseIf CheckVERSION() = Application.ProductVersion Then
                        ' Reached only when the version text read from the database equals the
                        ' running version exactly; a failed read falls through to the update
                        ' prompt.
                        NEWlogENTRY()
                        LoadingAsync()

                    Else
                        MsgBox("PLEASE UNINSTALL CYBERTYPICON And INSTALL THE New VERSION")

                        ' CheckVERSION is called again here, refilling DetailedSSat to show the
                        ' expected version.
                        Dim UPDATE_IT As MsgBoxResult = MsgBox("WOULD YOU Like Me To UNINSTALL " & Application.ProductVersion & vbCrLf & "DOWNLOAD And INSTALL VERSION " & CheckVERSION(), vbYesNo)

                        If UPDATE_IT = MsgBoxResult.Yes Then
                            ' InputBox returns an empty string on Cancel, which IsValidEmail
                            ' rejects.
                            EnteredEmail = InputBox("PLEASE ENTER YOUR EMAIL ...")

                            If IsValidEmail(EnteredEmail) Then

                                ' The log row is written before the installer dialog, with
                                ' EnteredEmail already set so it reaches LOGPlatformTextBox.
                                NEWlogENTRY()

                                Try
                                    ' Any exception from the installer dialog is only shown; the
                                    ' form still closes afterwards.
                                    AutoInstall.ShowDialog()
                                Catch ex As Exception
                                    MsgBox(ex.Message)
                                End Try

                            Else
                                MsgBox("❌ Invalid email format.")
                                Me.Close()
                            End If

                        End If
                        ' Runs after both a Yes and a No answer, so on a version mismatch the form
                        ' always closes once the prompts are done.
                        Me.Close()

                    End If

                Else
                    Me.Close()
                End If

            Else
                Me.Close()
            End If

        Else
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Only asks the system whether some network connection is up, without testing that any server
    ''' is reachable; on False it warns the user before returning.
    ''' </summary>
    Private Function CheckWIFI() As Boolean

        If My.Computer.Network.IsAvailable = False Then

            MsgBox("        PLEASE CHECK YOUR INTERNET CONNECTION" & vbCrLf &
                   "*** YOU NEED To BE CONNECTED To THE INTERNET ***",
                                                   vbOKOnly, " R E Q U I R E M E N T ")

            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Returns False only when the trimmed entry has fewer than four characters, which includes
    ''' Cancel. Every longer entry is accepted and only decides which controls are visible, with
    ''' "MASTER" offered as the default text.
    ''' </summary>
    Private Function CHECK_PASSWORD() As Boolean

        CHECK_PASSWORD = False

        Dim Password As String = "CYBERTYPICON Version " & Application.ProductVersion

        EnteredPassword = InputBox("PLEASE ENTER YOUR PASSWORD", Password, "MASTER")

        If EnteredPassword.Trim.Length < 4 Then
            Exit Function

        Else

            ' Cutting to six characters happens before trimming, so leading spaces use up the six:
            ' "  MASTER" becomes "  MAST", then "MAST", and falls to Case Else.
            EnteredPassword = Strings.Left(EnteredPassword, 6).Trim

            Select Case EnteredPassword.Trim.ToUpper
                Case "MASTER"
                    PRINTcalendarBTN.Visible = True
                    PRINTcalendarBTN.Visible = True

                ' "ABYAD" keeps the print button but hides OPENCLOSEtabs.
                Case "ABYAD"
                    PRINTcalendarBTN.Visible = True
                    PRINTcalendarBTN.Visible = True

                    OPENCLOSEtabs.Visible = False

                ' Any other password of four or more characters still passes, with both controls
                ' hidden.
                Case Else
                    PRINTcalendarBTN.Visible = False
                    OPENCLOSEtabs.Visible = False

            End Select

        End If

        CHECK_PASSWORD = True

    End Function

    ''' <summary>
    ''' Selects every page once, from the last down to index 1 and then back to 0. This makes
    ''' WinForms create each page's controls and their data bindings, so bound text boxes on hidden
    ''' pages hold values when read.
    ''' </summary>
    Private Sub RESET_TABS()

        For i As Integer = MainTabControl.TabCount - 1 To 1 Step -1
            MainTabControl.SelectTab(i)
        Next

        MainTabControl.SelectTab(0)

    End Sub
    ''' <summary>
    ''' Reads the expected version from the first DetailedSSat row through its bound text box
    ''' DSt_Field1TextBox. On any error it shows the message and returns without a version.
    ''' </summary>
    Private Function CheckVERSION() As String

        CheckVERSION = ""

        Try
            Me.DetailedSSatTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.DetailedSSat)

            DetailedSSatBindingSource.MoveFirst()
            CheckVERSION = DSt_Field1TextBox.Text

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

        ' ClearAllPools closes the pooled connections left open by the fill.
        SqlConnection.ClearAllPools()

    End Function
    ''' <summary>
    ''' Fills LOGUsers, appends one row through the bound log text boxes and saves it. It then
    ''' disposes LOGUsersBindingSource and sets it to Nothing, so it can run only once per form; the
    ''' exclusive branches in HeadForm_Load keep to that.
    ''' </summary>
    Private Sub NEWlogENTRY()

        Me.LOGUsersTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.LOGUsers)

        LOGUsersBindingSource.AddNew()
        ' Mono's AddNew leaves the position on the old row; the boxes below must fill the new one.
        LOGUsersBindingSource.Position = LOGUsersBindingSource.Count - 1

        ' Get current OS language/region
        Dim cultureInfo As CultureInfo = CultureInfo.CurrentCulture
        ' The region is built from the current culture's name, and its English name is written to
        ' LOGUserNameTextBox.
        Dim regionInfo As New RegionInfo(cultureInfo.Name)
        LOGUserNameTextBox.Text = regionInfo.EnglishName

        ' Each box gets the value assigned here whatever its name says: the time box takes the
        ' entered password, and the PC-name box takes the Windows user name.
        LOGDateTextBox.Text = Now.ToLocalTime
        LOGTimeTextBox.Text = EnteredPassword
        LOGPCNameTextBox.Text = My.User.Name
        LOGOSTextBox.Text = My.Computer.Info.OSFullName
        LOGVersionTextBox.Text = Application.ProductVersion

        ' EnteredEmail stays Nothing unless the update path asked for it, leaving the platform box
        ' as AddNew created it.
        If EnteredEmail IsNot Nothing Then
            LOGPlatformTextBox.Text = EnteredEmail
        End If

        ' Pushes the focused control's pending edit into the new row before EndEdit. The log boxes
        ' also write on each change, as Mono has neither this Validate nor EndEdit's pull of the boxes.
        Validate()

        LOGUsersBindingSource.EndEdit()
        ' Update sends the pending insert of the new row; rows loaded by Fill carry no changes.
        LOGUsersTableAdapter.Update(Me.Nordedor_QualeNorDataSet.LOGUsers)

        LOGUsersBindingSource.Dispose()

        LOGUsersBindingSource = Nothing

    End Sub

    Private Function IsValidEmail(email As String) As Boolean
        If String.IsNullOrWhiteSpace(email) Then Return False
        Dim pattern As String = "^[A-Z0-9._%+-]+@[A-Z0-9.-]+\.[A-Z]{2,}$"
        Dim regex As New Regex(pattern, RegexOptions.IgnoreCase)
        Return regex.IsMatch(email)

    End Function

    ''' <summary>
    ''' Covers the form with the overlay and picture and suspends list-change events on every
    ''' BindingSource in the designer container. It then starts the fills off the UI thread;
    ''' RunWorkerCompleted undoes each of these steps.
    ''' </summary>
    Private Sub LoadingAsync()

        overlaypanel.BringToFront()
        overlaypanel.Visible = True

        PictureBox1.BringToFront()
        PictureBox1.Visible = True

        ' The fills run on the worker thread, so the binding sources pass no change on to their
        ' bound controls until the worker has completed.
        For Each Source As BindingSource In components.Components.OfType(Of BindingSource)()
            Source.RaiseListChangedEvents = False
        Next

        ' RunWorkerAsync throws if the worker is already busy, so this is started once per form.
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread. The first exception stops all later fills, leaving their
    ''' tables empty, and its message is shown from this thread; RunWorkerCompleted still runs.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Try

            Me.SimilarCodeTankTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.SimilarCodeTank)

            Me.LOGUsersTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.LOGUsers)

            Me.TRISAGIONtextTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.TRISAGIONtext)
            Me.CheckerBoardTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.CheckerBoard)
            Me.CalculatedTableTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.CalculatedTable)

            Me.EothenaTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.Eothena)
            Me.OCTOECHOSTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.OCTOECHOS)

            Me.DetailedDailyTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.DetailedDaily)
            Me.DailyTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.Daily)

            Me.SStReadingsTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.SStReadings)
            Me.DetailedSSatTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.DetailedSSat)
            Me.SpecialSaturdayTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.SpecialSaturday)

            Me.SSnReadingsTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.SSnReadings)
            Me.DetailedSSunTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.DetailedSSun)
            Me.SpecialSunTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.SpecialSun)

            Me.AfterCrossTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.AfterCross)

            Me.TvReadingsTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.tvReadings)
            Me.DetailedTriodionTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.DetailedTriodion)

            Me.MvReadingsTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.mvReadings)
            Me.WorkMenaionTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.WorkMenaion)
            Me.DetailedMenaionTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.DetailedMenaion)

            Me.TriodionTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.Triodion)
            Me.MenaionTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.Menaion)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Runs back on the UI thread after DoWork ends, whether or not every fill succeeded.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        PictureBox1.SendToBack()
        PictureBox1.Visible = False

        overlaypanel.SendToBack()
        overlaypanel.Visible = False

        ' Back on the window's thread, the bound controls take up the filled tables.
        For Each Source As BindingSource In components.Components.OfType(Of BindingSource)()
            Source.RaiseListChangedEvents = True
            ' ResetBindings(False) signals changed values but an unchanged schema, so each bound
            ' control rereads its current row.
            Source.ResetBindings(False)
        Next

        ' Setting the picker raises ValueChanged when the value actually changes, which draws the
        ' first page.
        DatePicker.Value = Today

        ' The worker is disposed after its single run.
        BackgroundWorker1.Dispose()

    End Sub
    ''' <summary>
    ''' Each date change rebuilds TypiconRichTextBox from scratch. It writes the header, runs
    ''' COMPUTE_CYCLES to set indexes and filters, then the ASSIGN_ steps in this fixed order, one
    ''' of two liturgy sections and COLOR_PAGES.
    ''' </summary>
    Private Sub DatePicker_ValueChanged(sender As Object, e As EventArgs) Handles DatePicker.ValueChanged

        ADD_DATE_COPYRIGHT(TypiconRichTextBox, DatePicker.Value.ToLongDateString)

        COMPUTE_CYCLES()

        ASSIGN_FEAST()

        FEASTS_RULES()

        ASSIGN_CLASS()

        ASSIGN_TONE()

        ASSIGN_ASCETISM()

        ' A centred rule of 100 em dashes separates the day's header from the service text.
        LineEntry(TypiconRichTextBox, vbNullChar, StrDup(100, "—"), True, False, "Center")

        ' Val turns the class text into a number, giving 0 for text without leading digits. With
        ' the presanctified liturgy, a class of "4" takes this branch while "3" takes the Divine
        ' Liturgy one.
        If LiturgyCALTextBox.Text.ToUpper = "LITURGY OF THE PRESANCTIFIED GIFTS" And Val(M_ClassTextBox.Text) > 3 Then

            ASSIGN_ALITURGICAL()

            ASSIGN_HOLYWEEK()

        Else

            LineEntry(TypiconRichTextBox, "DIVINE LITURGY: ", LiturgyCALTextBox.Text.Trim.ToUpper, True, False, "CENTER")

            ASSIGN_ANTIPHONS()

            ASSIGN_ISOZIKON()

            ASSIGN_TROPARIA()

            LineEntry(TypiconRichTextBox, "KONDAKION: ", KondakionCALTextBox.Text, True, False, "Left")

            ASSIGN_TRISAGION()

            ASSIGN_READINGS()

            CleanCalendarReadings()

            ASSIGN_HIRMOS()

            ASSIGN_KINONIKON()

            ASSIGN_POST_COMMUNION()

            LineEntry(TypiconRichTextBox, "APOLYSIS: ", ApolysisCALTextBox.Text.Trim, True, True, "Left")

        End If

        COLOR_PAGES()

    End Sub
    ''' <summary>
    ''' Clearing first makes each date start a new page. Fonts and colours set on the selection
    ''' apply to text appended after them, and the final 9-point regular font stays for later
    ''' appends.
    ''' </summary>
    Private Sub ADD_DATE_COPYRIGHT(Space As RichTextBox, ByVal DateTxt As String)

        With Space

            .Clear()
            .SelectionAlignment = HorizontalAlignment.Center

            .SelectionColor = Color.Gray
            .SelectionFont = New Font("Arial", 7, FontStyle.Bold)
            .AppendText(My.Application.Info.Copyright & " - Version " & Application.ProductVersion & vbNewLine)

            .SelectionColor = Color.Black
            .SelectionFont = New Font("Arial", 12, FontStyle.Bold)
            .AppendText(DateTxt)

            .SelectionFont = New Font("Arial", 9, FontStyle.Regular)

        End With

    End Sub

    ''' <summary>
    ''' Derives every index for the picked date, filters all binding sources by them and writes a
    ''' summary to HeaderText; it always returns True.
    ''' </summary>
    Public Function COMPUTE_CYCLES() As Boolean

        CalendarToneBox.Text = ""
        TriodionCross.Text = ""

        CalendarIndex = DatePicker.Value.DayOfYear

        ' DayOfWeek gives Sunday 0 through Saturday 6, the values the day filters compare.
        DayofWeekIndex = DatePicker.Value.Date.DayOfWeek

        DayofWeekText = DatePicker.Value.Date.DayOfWeek.ToString

        ' Indexes follow a 366-day year. In a non-leap year 1 March is day 60 and moves to 61, as
        ' in a leap year, so 60 stays for 29 February.
        If Date.IsLeapYear(DatePicker.Value.Year) = False And CalendarIndex > 59 Then CalendarIndex += 1

        EasterDate = EasterD(DatePicker.Value, ArabicMonth)
        ' Only the current year's month name is wanted, so the literal passed for last year's call
        ' discards it.
        LastEasterDate = EasterD(DateAdd("yyyy", -1, DatePicker.Value), "")

        ' The Triodion start is Easter minus 76 days; dates before this year's start count from
        ' the start derived from last year's Easter.
        Select Case CalendarIndex
            Case Is >= DateAdd(DateInterval.DayOfYear, -76, EasterDate).DayOfYear 'Triodion period
                TriodionStartDate = DateAdd(DateInterval.DayOfYear, -76, EasterDate)
            Case Is < DateAdd(DateInterval.DayOfYear, -76, EasterDate).DayOfYear
                TriodionStartDate = DateAdd(DateInterval.DayOfYear, -76, LastEasterDate)
        End Select

        ' Counts days from the start to the day after the picked date, so the start day itself is
        ' index 1 and Easter is 77.
        TriodionIndex = DateDiff(DateInterval.DayOfYear, TriodionStartDate, DateAdd(DateInterval.DayOfYear, 1, DatePicker.Value), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

        CrossFeastDate = New Date(DatePicker.Value.Year, 9, 14)
        LastCrossFeastDate = New Date(DatePicker.Value.Year - 1, 9, 14)

        ' Adding 8 minus the weekday always lands on a Monday 2 to 8 days after 14 September: a
        ' Sunday feast (0) gives the 22nd, a Saturday feast (6) the 16th.
        AfterCrossStartDate = DateAdd(DateInterval.Day, 8 - CrossFeastDate.DayOfWeek, CrossFeastDate)
        LastAfterCrossStartDate = DateAdd(DateInterval.Day, 8 - LastCrossFeastDate.DayOfWeek, LastCrossFeastDate)


        ' Only days 1 to 65, counted from last year's Monday, and 258 to 366, counted from this
        ' year's, get an after-Cross index; anything outside 1 to 112 becomes 0.
        Select Case CalendarIndex
            Case 1 To 65
                AfterCrossFeastIndex = DateDiff(DateInterval.DayOfYear, LastAfterCrossStartDate, DateAdd(DateInterval.DayOfYear, 1, DatePicker.Value), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            Case 258 To 366
                AfterCrossFeastIndex = DateDiff(DateInterval.DayOfYear, AfterCrossStartDate, DateAdd(DateInterval.DayOfYear, 1, DatePicker.Value), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            Case Else
                AfterCrossFeastIndex = 0
        End Select

        If AfterCrossFeastIndex < 1 Or AfterCrossFeastIndex > 112 Then AfterCrossFeastIndex = 0

        ' AnastasiDay is Easter plus 7 days and AllSaintsDay Easter plus 56. AnastasiDay falls
        ' back to last year's Easter when the picked date precedes this Easter, and AllSaintsDay
        ' when the date precedes it.
        Dim AnastasiDay As Date = DateAdd(DateInterval.Day, 7, EasterDate)

        AllSaintsDay = DateAdd(DateInterval.Day, 56, EasterDate)
        If Date.Compare(DatePicker.Value, EasterDate) < 0 Then AnastasiDay = DateAdd(DateInterval.Day, 7, LastEasterDate)
        If Date.Compare(DatePicker.Value, AllSaintsDay) < 0 Then AllSaintsDay = DateAdd(DateInterval.Day, 56, LastEasterDate)

        Dim Result1 As Integer = DateDiff(DateInterval.WeekOfYear, AllSaintsDay, DatePicker.Value.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        ' DateDiff by WeekOfYear counts the Sunday boundaries crossed, and Eothina cycles 1 to 11
        ' on that count: 0 weeks gives 1, 10 gives 11, 11 gives 1 again.
        Eothina = (Result1 Mod 11) + 1

        Dim Result As Integer = DateDiff(DateInterval.WeekOfYear, AnastasiDay, DatePicker.Value.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

        ' TriodionIndex 69 to 83 runs from 8 days before Easter to 6 days after it and gets tone
        ' 0; otherwise the weeks since AnastasiDay give tones 1 to 8.
        Select Case TriodionIndex
            Case 69 To 83
                WeeklyTone = 0
            Case Else
                WeeklyTone = (Result Mod 8) + 1
        End Select

        ' These helpers run after the base indexes are set and before the filters, so the filters
        ' see whatever indexes they leave.
        FindLEAVETAKINGpresentation()

        SundaysIndexChanges()

        FindACATHISTdates()

        ' For calendar days 25 to 27 a Triodion index of 13 becomes 20, and for days 32 to 34 a 20
        ' becomes 13.
        Select Case CalendarIndex   'CONTROL EXCEPTION
            Case 25, 26, 27
                If TriodionIndex = 13 Then TriodionIndex = 20

            Case 32, 33, 34
                If TriodionIndex = 20 Then TriodionIndex = 13
        End Select

        '%%%%%%%%%%%%%%%%FILTER ALL TABLES %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%

        CalculatedTableBindingSource.Filter = "[MenaionQ] = " & CalendarIndex & " And [TriodionQ] = " & TriodionIndex & " And [dayQ] = " & DayofWeekIndex
        ' Filters are DataView row-filter expressions built from the integer indexes, with
        ' brackets because column names contain hyphens. CheckerBoard and CalculatedTable rows
        ' must match the calendar, Triodion and weekday indexes together.
        CheckerBoardBindingSource.Filter = "[cbMenaionQ] = " & CalendarIndex & " And [cbTriodionQ] = " & TriodionIndex & " And [cbdayQ] = " & DayofWeekIndex
        MenaionBindingSource.Filter = "[M-Reference] = " & CalendarIndex
        MvReadingsBindingSource.Filter = "[MvIndex] = " & CalendarIndex
        WorkMenaionBindingSource.Filter = "[id] = " & CalendarIndex
        DetailedMenaionBindingSource.Filter = "[dM-index] = " & CalendarIndex
        TriodionBindingSource.Filter = "[T-Reference] = " & TriodionIndex
        TvReadingsBindingSource.Filter = "[TvIndex] = " & TriodionIndex
        DetailedTriodionBindingSource.Filter = "[dT-index] = " & TriodionIndex
        AfterCrossBindingSource.Filter = "[AC-Reference] = " & AfterCrossFeastIndex
        SpecialSunBindingSource.Filter = "[Ssun-Reference] = " & CalendarIndex
        SSnReadingsBindingSource.Filter = "[SsnIndex] = " & CalendarIndex
        DetailedSSunBindingSource.Filter = "[dSS-index] = " & CalendarIndex
        SpecialSaturdayBindingSource.Filter = "[Ssat-Reference] = " & CalendarIndex
        SStReadingsBindingSource.Filter = "[SstIndex] = " & CalendarIndex
        DetailedSSatBindingSource.Filter = "[dSt-index] = " & CalendarIndex
        DailyBindingSource.Filter = "[D-Reference] = " & DayofWeekIndex
        DetailedDailyBindingSource.Filter = "[dD-index] = " & DayofWeekIndex
        EothenaBindingSource.Filter = "[EO-Reference] = " & Eothina
        OCTOECHOSBindingSource.Filter = "[Octo-Index] = " & WeeklyTone

        ' Shows the Easter from EasterD beside the text from FindORTHODOXEasterDate, with the
        ' picked month's name from ArabicMonth.
        HeaderText.Text = "EASTER:  " & EasterDate & " *** " & FindORTHODOXEasterDate(DatePicker.Value.Year) & " *** " & DatePicker.Value.ToString("MMMM") & " = " & ArabicMonth.ToUpper & " *** TONE of the week: " & WeeklyTone

        Return True
    End Function
    ''' <summary>
    ''' Computes Easter for EDate's year with whole-number steps held in Single variables, Int
    ''' giving the floor of each division. The ByRef ArabicMonth is set from EDate's month, not
    ''' Easter's.
    ''' </summary>
    Public Function EasterD(ByVal EDate As Date, ByRef ArabicMonth As String) As Date
        Dim M As Single
        Dim A, D, N, S As Single
        Dim b, c, d1, e, g, H, i, k As Single
        Dim Y As Single

        Y = EDate.Year

        'Easter Sunday.
        'First step (Compact Solution)
        A = Y Mod 19
        N = A + 1
        b = Int(Y / 100)
        D = Y Mod 100
        c = Int(b / 4)
        g = b Mod 4
        e = Int((8 * b + 13) / 25)

        S = (19.0! * A + b - c - e + 15) Mod 30

        If S < 24 Then M = 23 - S Else M = 53 - S

        'Second step
        i = Int((A + 11 * S) / 319)
        k = Int(D / 4)
        H = D Mod 4

        ' D is reused: first the last two digits of the year, then a weekday offset, then the day
        ' of the month.
        D = (2 * g + 2 * k - H - S + i + 32) Mod 7

        'Third step
        d1 = Int((S - i + D + 90) / 25)
        D = (S - i + D + d1 + 19) Mod 32

        ' d1 from the step above is the month and D the day; New Date throws if they do not form a
        ' valid date.
        EasterD = New Date(CInt(Y), CInt(d1), CInt(D))

        ArabicMonth = ""

        Select Case EDate.Month
            Case 1
                ArabicMonth = "Kanoun El Thany"
            Case 2
                ArabicMonth = "Shbaat"
            Case 3
                ArabicMonth = "Ahzar"
            Case 4
                ArabicMonth = "Nissan"
            Case 5
                ArabicMonth = "Ayaar"
            Case 6
                ArabicMonth = "Hozyiran"
            Case 7
                ArabicMonth = "Tammouz"
            Case 8
                ArabicMonth = "Aab"
            Case 9
                ArabicMonth = "Ayloul"
            Case 10
                ArabicMonth = "Teshreen El Awwal"
            Case 11
                ArabicMonth = "Teshreen El Thany"
            Case 12
                ArabicMonth = "Kanoun El Awwal"
        End Select

    End Function
    ''' <summary>
    ''' Works out Easter by the Julian reckoning, adds the Julian-to-Gregorian day gap and returns
    ''' the result as month/day/year text rather than a Date.
    ''' </summary>
    Public Function FindORTHODOXEasterDate(yyyy As Integer) As String

        Dim Month, Year, a, B, D, m, S, Day As Integer

        Year = yyyy \ 100
        a = yyyy Mod 19
        m = (225 - 11 * a) Mod 30 + 21
        S = (m - 19) Mod 7
        B = (40 - Year) Mod 7
        Day = yyyy Mod 100
        D = (Day + (Day \ 4)) Mod 7

        Month = (20 - S - B - D) Mod 7 + 1
        ' Day is counted from 1 March, so 32 means 1 April.
        Day = m + Month

        a = 10
        ' a starts at 10 and grows by one for each century past 16 that is not a multiple of 4:
        ' century 20 gives 10 + 4 - 1 = 13.
        If yyyy > 1600 Then a = a + Year - 16 - ((Year - 16) \ 4)

        Day = Day + a
        ' Day may run past March: above 61 it falls in May (65 gives 5/4), above 31 in April (45
        ' gives 4/14), otherwise in March. S is reused to hold the month.
        If Day > 61 Then
            Day = Day - 61
            S = 5
        ElseIf Day > 31 Then
            Day = Day - 31
            S = 4
        Else
            S = 3
        End If

        Return " Orthodox: " & S & "/" & Day & "/" & yyyy

    End Function

End Class
