' Works out the date-dependent pieces of the liturgical calendar for the day chosen in DatePicker
' and writes them into the typicon rich text box and the calendar boxes. Helper routines first fix
' shared form fields: the Presentation leave-taking date from EasterDate, the five Acathist
' Fridays from March 25, and Sunday overrides of AfterCrossFeastIndex and TriodionIndex. The
' ASSIGN_ routines then read those fields together with CalendarIndex and the feast text boxes to
' fill in the feast, class, tone and fasting lines. Order matters: ASSIGN_FEAST compares against
' LeaveTakingPresentation, so FindLEAVETAKINGpresentation must run first. ASSIGN_FEAST also clears
' CalendarBoxMIDDLE, so ASSIGN_ASCETISM's prefix survives only if it runs afterwards.
Imports System

Imports MelvoTor.ComputusDate
Imports System.Deployment.Application
Imports System.Security.Principal
Imports System.Globalization
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports MelvoTor.Typicon
Imports MelvoTor.DayFunctions
Imports MelvoTor.EasterFunctions

Partial Public Class HeadForm
    Inherits System.Windows.Forms.Form

    '2. In the Katanyktai cycle, as the day index in the cycle 
    'It is used as the starting point to locate the next Eothinon/Katanyktikon etc


    '*****************************END OF VARIABLE DECLARATIONS***********************************************

    Private Sub FindLEAVETAKINGpresentation() ' Precedure that implements a formula to calculate the "Leave-taking of the Presentation"       
        ' The "2/2/" text reads as February 2 whether the culture puts the day or the month first.
        Dim PresentationDate As Date = CDate("2/2/" & DatePicker.Value.Year)
        ' DDT is 77 minus the day count from February 2 to EasterDate, so a later Easter gives a
        ' smaller or negative DDT. For example, Easter on March 22 in a non-leap year is 48 days
        ' on, which gives DDT 29.
        Dim DDT As Integer = 77 - (DateDiff("d", PresentationDate, EasterDate))

        ' Each case adds 0 to 7 days, so the result always falls between February 2 and February
        ' 9. Easter on March 22 gives DDT 29, 29-29=0, so February 2. Easter on April 2 gives 59
        ' days, DDT 18, 23-18=5, so February 7.
        Select Case DDT
            Case 13 To 16
                LeaveTakingPresentation = DateAdd("d", 19 - DDT, PresentationDate)
            Case 17 To 20
                LeaveTakingPresentation = DateAdd("d", 23 - DDT, PresentationDate)
            Case 21 To 23
                LeaveTakingPresentation = DateAdd("d", 25 - DDT, PresentationDate)
            Case 24 To 27
                LeaveTakingPresentation = DateAdd("d", 28 - DDT, PresentationDate)
            Case 28 To 29
                LeaveTakingPresentation = DateAdd("d", 29 - DDT, PresentationDate)
            ' A DDT below 13 (a late Easter) or above 29 gives the full eight-day span, ending
            ' February 9.
            Case Else
                LeaveTakingPresentation = DateAdd("d", 7, PresentationDate)
        End Select

        ' The LeaveTakingPresentation number to be returned to the main program
    End Sub

    ''' <summary>
    ''' Runs only on Sundays. It writes over AfterCrossFeastIndex and TriodionIndex for particular
    ''' dates, and in December it tests their current values, so it must run after those fields are
    ''' set for the day. Dates it doesn't match keep their values.
    ''' </summary>
    Private Sub SundaysIndexChanges()
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then
            Dim TriodionStart As Date = DateAdd(DateInterval.Day, -70, EasterDate)
            Dim EpiphanyOfThisYear As Date = New Date(EasterDate.Year, 1, 6)
            ' With Sunday as 0, 7 minus the weekday always lands on a later Sunday, a full week on
            ' if January 6 is itself a Sunday. In 2023 January 6 is a Friday (5), so 7-5=2 and the
            ' result is January 8.
            Dim SundayAfterEpiphany As Date = DateAdd(DateInterval.Day, 7 - CInt(EpiphanyOfThisYear.DayOfWeek), EpiphanyOfThisYear)
            ' When both dates are Sundays, the week-boundary count minus one equals the number of
            ' Sundays strictly between them. Easter on April 16, 2023 puts TriodionStart on
            ' February 5, four weeks after January 8, giving offset 3.
            Dim StartPointOffset As Integer = Math.Abs(DateDiff(DateInterval.WeekOfYear, TriodionStart, SundayAfterEpiphany)) - 1
            Select Case DatePicker.Value.Month
                Case 1, 2
                    ' Only offsets 1 to 4 are handled; any other offset leaves both indices alone.
                    ' Each case steps through the Sundays after SundayAfterEpiphany in 7-day
                    ' strides, and the short-date strings are compared so the time of day is
                    ' ignored.
                    Select Case StartPointOffset
                        Case 1
                            If DatePicker.Value.ToShortDateString = DateAdd(DateInterval.Day, 7, SundayAfterEpiphany).ToShortDateString Then
                                AfterCrossFeastIndex = 105
                                TriodionIndex = 350
                            End If
                        Case 2
                            If DatePicker.Value.ToShortDateString = DateAdd(DateInterval.Day, 7, SundayAfterEpiphany).ToShortDateString Then
                                AfterCrossFeastIndex = 84
                                TriodionIndex = 329
                            End If
                            If DatePicker.Value.ToShortDateString = DateAdd(DateInterval.Day, 14, SundayAfterEpiphany).ToShortDateString Then
                                AfterCrossFeastIndex = 105
                                TriodionIndex = 350
                            End If
                        ' With offset 3 (2023), January 15 gets 84/329, January 22 gets 105/350,
                        ' and January 29 changes only TriodionIndex, to 245.
                        Case 3
                            If DatePicker.Value.ToShortDateString = DateAdd(DateInterval.Day, 7, SundayAfterEpiphany).ToShortDateString Then
                                AfterCrossFeastIndex = 84
                                TriodionIndex = 329
                            End If
                            If DatePicker.Value.ToShortDateString = DateAdd(DateInterval.Day, 14, SundayAfterEpiphany).ToShortDateString Then
                                AfterCrossFeastIndex = 105
                                TriodionIndex = 350
                            End If
                            If DatePicker.Value.ToShortDateString = DateAdd(DateInterval.Day, 21, SundayAfterEpiphany).ToShortDateString Then
                                TriodionIndex = 245
                            End If
                        Case 4
                            If DatePicker.Value.ToShortDateString = DateAdd(DateInterval.Day, 7, SundayAfterEpiphany).ToShortDateString Then
                                AfterCrossFeastIndex = 84
                                TriodionIndex = 329
                            End If
                            If DatePicker.Value.ToShortDateString = DateAdd(DateInterval.Day, 14, SundayAfterEpiphany).ToShortDateString Then
                                AfterCrossFeastIndex = 98
                                TriodionIndex = 343
                            End If
                            If DatePicker.Value.ToShortDateString = DateAdd(DateInterval.Day, 21, SundayAfterEpiphany).ToShortDateString Then
                                AfterCrossFeastIndex = 105
                                TriodionIndex = 350
                            End If
                            If DatePicker.Value.ToShortDateString = DateAdd(DateInterval.Day, 28, SundayAfterEpiphany).ToShortDateString Then
                                TriodionIndex = 245
                            End If
                    End Select

                ' October days 1 to 10 fall outside every range and keep their
                ' AfterCrossFeastIndex.
                Case 10
                    Select Case DatePicker.Value.Day
                        Case 11 To 17
                            AfterCrossFeastIndex = 28
                        Case 18 To 19
                            AfterCrossFeastIndex = 21
                        Case 20 To 26
                            AfterCrossFeastIndex = 42
                        Case 27 To 29
                            AfterCrossFeastIndex = 49
                        Case 30 To 31
                            AfterCrossFeastIndex = 35
                    End Select
                ' Only November 1 to 5 and 24 to 30 are remapped; Sundays between them keep the
                ' earlier value.
                Case 11
                    Select Case DatePicker.Value.Day
                        Case 1 To 5
                            AfterCrossFeastIndex = 35
                        Case 24 To 30
                            AfterCrossFeastIndex = 91
                    End Select
                Case 12

                    Select Case DatePicker.Value.Day
                        Case 1 To 3
                            ' This is conditional: only an index already at 77 becomes 98.
                            If AfterCrossFeastIndex = 77 Then
                                AfterCrossFeastIndex = 98
                            End If
                            ' TriodionIndex is forced to 239 only when EasterDate falls in April.
                            If EasterDate.Month = 4 Then
                                TriodionIndex = 239
                            End If
                        Case 4 To 10
                            ' Only a TriodionIndex already at 329 moves to 336.
                            If TriodionIndex = 329 Then
                                TriodionIndex = 336
                            End If
                    End Select
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Stepping back before checking means March 25 itself is never chosen, even on a Friday, so
    ''' Acathist5 falls between March 18 and 24. In 2024, March 25 is a Monday, so the loop stops at
    ''' March 22.
    ''' </summary>
    Private Sub FindACATHISTdates()

        PreviousFridayDate = New Date(DatePicker.Value.Year, 3, 25)      ' Setting date March 25th as the "seed" from where to calculate the Acathists dates
        Do
            PreviousFridayDate = DateAdd(DateInterval.Day, -1, PreviousFridayDate)
            If PreviousFridayDate.DayOfWeek = DayOfWeek.Friday Then Exit Do ' Formula to find the Acathist Friday   
        Loop

        ' The five dates are Fridays seven days apart, counting back from Acathist5. In 2024 they
        ' are March 22, 15, 8, 1 and February 23, and PreviousFridayDate is left holding
        ' Acathist1.
        Acathist5 = PreviousFridayDate
        PreviousFridayDate = DateAdd(DateInterval.Day, -7, PreviousFridayDate)
        Acathist4 = PreviousFridayDate
        PreviousFridayDate = DateAdd(DateInterval.Day, -7, PreviousFridayDate)
        Acathist3 = PreviousFridayDate
        PreviousFridayDate = DateAdd(DateInterval.Day, -7, PreviousFridayDate)
        Acathist2 = PreviousFridayDate
        PreviousFridayDate = DateAdd(DateInterval.Day, -7, PreviousFridayDate)
        Acathist1 = PreviousFridayDate
    End Sub

    ''' <summary>
    ''' Each of the two switches uses a code (M, T, AC, SS, ST) to choose which feast box feeds a
    ''' calendar line and its detailed description. An unknown code leaves that line and its
    ''' description empty.
    ''' </summary>
    Private Sub ASSIGN_FEAST() ' Assigns the correct feast to the first two lines of the Calendar text Box, based on feast index number and vigil or leave taking day
        CalendarBoxMIDDLE.Text = ""
        CalendarBoxBOTTOM.Text = ""
        Dim DetailedDescription As String = ""
        Dim DetailedDescription2 As String = ""

        Select Case CBEmpty5TextBox.Text  ' Select Case switch to assign first Feast in calendar text box
            Case "M"
                CalendarBoxMIDDLE.Text = MENAIONshortFEAST.Text.Trim
                DetailedDescription = M_FeastTextBox.Text.Trim
            Case "T"
                If T_FeastTextBox.Text.Contains(" -") Then
                    ' InStr gives the 1-based position of the space in " -", so Left keeps the
                    ' text through that space and Trim drops it. For example, "Feast A - note"
                    ' becomes "Feast A".
                    CalendarBoxMIDDLE.Text = Microsoft.VisualBasic.Left(T_FeastTextBox.Text, InStr(T_FeastTextBox.Text, " -")).Trim
                Else
                    CalendarBoxMIDDLE.Text = T_FeastTextBox.Text.Trim
                End If
                DetailedDescription = T_FeastTextBox.Text.Trim
            Case "AC"
                CalendarBoxMIDDLE.Text = AC_FeastTextBox.Text.Trim
                DetailedDescription = AC_FeastTextBox.Text.Trim
            Case "SS"
                CalendarBoxMIDDLE.Text = SSUN_FeastTextBox.Text.Trim
                DetailedDescription = SSUN_FeastTextBox.Text.Trim
            Case "ST"
                CalendarBoxMIDDLE.Text = SSAT_FeastTextBox.Text.Trim
                DetailedDescription = SSAT_FeastTextBox.Text.Trim
        End Select

        ' Mirrors the first switch but fills the bottom line and the second description.
        Select Case CBEmpty6TextBox.Text ' Select Case switch to assign second Feast in calendar text box
            Case "M"
                CalendarBoxBOTTOM.Text = MENAIONshortFEAST.Text.Trim
                DetailedDescription2 = M_FeastTextBox.Text.Trim
            Case "T"
                ' A missing " -" keeps the whole text, as in the first switch.
                If T_FeastTextBox.Text.Contains(" -") Then
                    CalendarBoxBOTTOM.Text = Microsoft.VisualBasic.Left(T_FeastTextBox.Text, (InStr(T_FeastTextBox.Text.Trim, " -"))).Trim
                Else
                    CalendarBoxBOTTOM.Text = T_FeastTextBox.Text.Trim
                End If
                DetailedDescription2 = T_FeastTextBox.Text.Trim
            Case "AC"
                CalendarBoxBOTTOM.Text = AC_FeastTextBox.Text.Trim
                DetailedDescription2 = AC_FeastTextBox.Text.Trim
            Case "SS"
                CalendarBoxBOTTOM.Text = SSUN_FeastTextBox.Text.Trim
                DetailedDescription2 = SSUN_FeastTextBox.Text.Trim
            Case "ST"
                CalendarBoxBOTTOM.Text = SSAT_FeastTextBox.Text.Trim
                DetailedDescription2 = SSAT_FeastTextBox.Text.Trim
        End Select

        ' Day-specific overrides that apply only when TriodionIndex hits the listed values.
        ' Otherwise the two switches above stand.
        Select Case CalendarIndex
            Case 24, 26, 29 ' Theotokos Entry to the Temple (24); Exaltation of the Holy Cross (26)
                ' The transplanted feast is appended to the bottom line with " AND ", and the
                ' second description pairs the Menaion feast with the Trisagion text.
                If TriodionIndex = 12 Or TriodionIndex = 19 Then
                    DetailedDescription2 = M_FeastTextBox.Text & " AND " & DM_TrisagionTextBox.Text.Trim
                    CalendarBoxBOTTOM.Text = CalendarBoxBOTTOM.Text.Trim & " AND " & TransplantedFEAST.Text.Trim
                End If

            Case 25, 27, 30 ' Entry of the Theotokos to the Temple (24 +1) (25); Elevation of the Cross 9(26+1)
                ' On the following day the Triodion feast takes the middle line alone, and the
                ' bottom line and second description are cleared.
                If TriodionIndex = 13 Or TriodionIndex = 20 Then
                    DetailedDescription = T_FeastTextBox.Text.Trim
                    CalendarBoxMIDDLE.Text = T_FeastTextBox.Text.Trim
                    CalendarBoxBOTTOM.Text = ""
                    DetailedDescription2 = ""
                End If

            ' LeaveTakingPresentation is always February 2 to 9, which is day-of-year 33 to 40, so
            ' this range covers every result. It must already be computed for this year, or a
            ' stale date is compared.
            Case 33 To 40 ' Leave-Taking of the Presentation
                If LeaveTakingPresentation.DayOfYear = CalendarIndex Then
                    DetailedDescription = SSUN_FeastTextBox.Text.Trim
                    CalendarBoxMIDDLE.Text = SSUN_FeastTextBox.Text.Trim
                End If

            Case 54
                If TriodionIndex = 19 Or TriodionIndex = 28 Then
                    DetailedDescription2 = M_FeastTextBox.Text & " AND " & DM_TrisagionTextBox.Text.Trim
                    CalendarBoxBOTTOM.Text = CalendarBoxBOTTOM.Text.Trim & " AND " & TransplantedFEAST.Text.Trim
                End If

            Case 55
                If TriodionIndex = 20 Or TriodionIndex = 29 Then
                    DetailedDescription = T_FeastTextBox.Text.Trim
                    CalendarBoxMIDDLE.Text = T_FeastTextBox.Text.Trim
                    CalendarBoxBOTTOM.Text = ""
                    DetailedDescription2 = ""
                End If

        End Select

        ' The descriptions go into the typicon box before the class styling below, so that styling
        ' changes only the calendar boxes.
        LineEntry(TypiconRichTextBox, "", DetailedDescription.ToUpper & vbCrLf & DetailedDescription2, True, False, "CENTER") ' Lines that takes data from current day and output
        ' The middle line is reset to black, regular text on every call so red or bold from an
        ' earlier day does not carry over.
        CalendarBoxMIDDLE.ForeColor = Color.Black ' To the Typicon text box
        CalendarBoxMIDDLE.Font = New Font(CalendarBoxMIDDLE.Font, FontStyle.Regular)

        ' Class styling: Menaion class 1 makes the middle line upper-case, red and bold. For
        ' classes 2, 3 and 4, the Triodion class decides whether the bottom line is also raised
        ' and whether red or bold applies.
        Select Case M_ClassTextBox.Text
            Case "1"
                CalendarBoxMIDDLE.Text = CalendarBoxMIDDLE.Text.ToUpper
                CalendarBoxMIDDLE.ForeColor = Color.Red
                CalendarBoxMIDDLE.Font = New Font(CalendarBoxMIDDLE.Font, FontStyle.Bold)
            Case "2"
                Select Case T_ClassTextBox.Text
                    Case "1"
                        CalendarBoxMIDDLE.Text = CalendarBoxMIDDLE.Text.ToUpper
                        CalendarBoxMIDDLE.ForeColor = Color.Red
                        CalendarBoxMIDDLE.Font = New Font(CalendarBoxMIDDLE.Font, FontStyle.Bold)

                        CalendarBoxBOTTOM.Text = CalendarBoxBOTTOM.Text.ToUpper
                        CalendarBoxBOTTOM.ForeColor = Color.Red

                    Case "3"
                        CalendarBoxMIDDLE.Text = CalendarBoxMIDDLE.Text.ToUpper
                        CalendarBoxMIDDLE.ForeColor = Color.Red
                        CalendarBoxBOTTOM.Text = CalendarBoxBOTTOM.Text.ToUpper
                    Case Else
                        CalendarBoxMIDDLE.Text = CalendarBoxMIDDLE.Text.ToUpper
                        CalendarBoxMIDDLE.ForeColor = Color.Red
                End Select

            ' For Menaion class 3 or 4, the middle line turns red only with Triodion class 1. With
            ' Triodion class 3 both lines are only upper-cased.
            Case "3", "4"
                Select Case T_ClassTextBox.Text
                    Case "1"
                        CalendarBoxMIDDLE.Text = CalendarBoxMIDDLE.Text.ToUpper
                        CalendarBoxMIDDLE.ForeColor = Color.Red
                        CalendarBoxMIDDLE.Font = New Font(CalendarBoxMIDDLE.Font, FontStyle.Bold)
                        CalendarBoxBOTTOM.Text = CalendarBoxBOTTOM.Text.ToUpper
                    Case "3"
                        CalendarBoxMIDDLE.Text = CalendarBoxMIDDLE.Text.ToUpper
                        CalendarBoxBOTTOM.Text = CalendarBoxBOTTOM.Text.ToUpper
                    Case Else
                        CalendarBoxMIDDLE.Text = CalendarBoxMIDDLE.Text.ToUpper
                End Select
            ' Any other Menaion class, empty included, leaves the styling to the Triodion class. A
            ' Triodion class other than 1 or 3 leaves the line unstyled.
            Case Else
                Select Case T_ClassTextBox.Text
                    Case "1"
                        CalendarBoxMIDDLE.Text = CalendarBoxMIDDLE.Text.ToUpper
                        CalendarBoxMIDDLE.ForeColor = Color.Red
                        CalendarBoxMIDDLE.Font = New Font(CalendarBoxMIDDLE.Font, FontStyle.Bold)
                    Case "3"
                        CalendarBoxMIDDLE.Text = CalendarBoxMIDDLE.Text.ToUpper
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' TypiconRules stays empty unless TriodionIndex is 77 to 80.
    ''' </summary>
    Private Sub FEASTS_RULES() ' Presets the Basic Hymn line to include Divine Liturgy and the name of the Saint
        TypiconRules.Text = ""

        Select Case TriodionIndex ' To check for Paschal (Agrypnia)
            Case 77
                TypiconRules.Text = TypiconRules.Text.Trim & "Paschal Divine Liturgy"

                Select Case CalendarIndex
                    ' On index 77, a CalendarIndex of 85 adds the Annunciation combination with
                    ' the Pascha and Annunciation readings.
                    Case 85 ' Fall on Pascha (a day reserved for the Annunciation)

                        TypiconRules.Text = TypiconRules.Text.Trim & " with modified Isozikon and Pachal Troparion twice followed by the Annunciation and the Paschal Hypakoi and Kondakion. Epistle, Gospel and Kinonikon of Pascha and Annunciation."

                End Select

            Case 78 To 80 'Monday to Wednesday (Triduum)
                TypiconRules.Text = TypiconRules.Text.Trim & "Paschal Divine Liturgy"

                Select Case CalendarIndex
                    ' On indices 78 to 80 the same combination uses only the Annunciation readings
                    ' and Hirmos.
                    Case 85 ' Fall on Pascha (a day reserved for the Annunciation)
                        TypiconRules.Text = TypiconRules.Text.Trim & " with modified Isozikon and Pachal Troparion twice followed by the Annunciation and the Paschal Hypakoi and Kondakion. Epistle, Gospel, Hirmos and Kinonikon of the Annunciation."

                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Holds each text box's Top as first seen. Entries are never removed, so the order stays the
    ''' same across repeated calls on the same page.
    ''' </summary>
    Private OriginalTextBoxTops As New System.Collections.Generic.Dictionary(Of System.Windows.Forms.TextBox, Integer)

    Private Sub RemoveEmptyTextBoxes(MyPage As TabPage)

        ' The order is taken from each box's Top as first seen, since the loop below rewrites Top
        ' and would otherwise reorder the boxes. Only text boxes placed directly on the page are
        ' handled.
        For Each box In MyPage.Controls.OfType(Of System.Windows.Forms.TextBox)
            If Not OriginalTextBoxTops.ContainsKey(box) Then OriginalTextBoxTops(box) = box.Top
        Next
        ' Boxes are ordered by their remembered Top, with Left breaking ties between boxes on the
        ' same row.
        Dim AllTextBoxes = MyPage.Controls.OfType(Of System.Windows.Forms.TextBox).OrderBy(Function(tb) OriginalTextBoxTops(tb)).ThenBy(Function(tb) tb.Left).ToList
        ' Text of only whitespace counts as empty, so such boxes stay hidden.
        Dim VisibleTextBoxes = AllTextBoxes.Where(Function(tb) Not String.IsNullOrWhiteSpace(tb.Text)).ToList

        ' Hiding everything first makes a box that was shown before but is now empty disappear.
        For Each tb In AllTextBoxes
            tb.Visible = False
        Next

        ' Non-empty boxes are stacked from y=20 with a 5-pixel gap. Three boxes 20 high land at
        ' 20, 45 and 70.
        Dim yPos As Integer = 20
        For Each tb In VisibleTextBoxes
            tb.Top = yPos
            tb.Visible = True
            yPos += tb.Height + 5
        Next

    End Sub

    Private Sub ASSIGN_CLASS()
        ' Val of non-numeric text is 0, so the Triodion line appears only for class 1. The Menaion
        ' line is always written, even when empty.
        If Val(T_ClassTextBox.Text.Trim) = 1 Then LineEntry(TypiconRichTextBox, "Triodion Feast Class:  ", T_ClassTextBox.Text.Trim, True, , "Center")
        LineEntry(TypiconRichTextBox, "Menaion Feast Class:  ", M_ClassTextBox.Text.Trim, True, , "Center")
    End Sub

    Private Sub ASSIGN_TONE()
        ' The tone box is cleared every call, so it is blank unless the day is a Sunday with a
        ' positive WeeklyTone.
        CalendarToneBox.Text = ""
        ' A zero or negative tone writes nothing at all.
        If WeeklyTone > 0 Then

            LineEntry(TypiconRichTextBox, "Tone of the week: ", WeeklyTone, True, , "Center")
            If (DatePicker.Value.DayOfWeek = DayOfWeek.Sunday) Then CalendarToneBox.Text = WeeklyTone

        End If
    End Sub

    Private Sub ASSIGN_ASCETISM()

        Dim ascetismString As String = ""

        ' CalendarIndex picks the fast-start labels. The paramony cases depend on the weekday.
        Select Case CalendarIndex
            Case 169
                ascetismString = "APOSTLES' FAST BEGINS"
            Case 214
                ascetismString = "THEOTOKOS FAST BEGINS"
            Case 345
                ascetismString = "NATIVITY FAST BEGINS"
            ' These indices get the paramony label only when they fall on a Friday.
            Case 3, 4, 357, 358
                If DatePicker.Value.DayOfWeek = DayOfWeek.Friday Then ascetismString = "PARAMONY FAST"
            ' These indices get it on Monday to Friday, never on Saturday or Sunday.
            Case 5, 359
                If DatePicker.Value.DayOfWeek <> DayOfWeek.Saturday And DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then ascetismString = "PARAMONY FAST"
        End Select

        ' TriodionIndex 29 overrides any label chosen from CalendarIndex.
        If TriodionIndex = 29 Then ascetismString = "GREAT FAST BEGINS"

        Dim explanation As String
        Dim ABSTINENCEcolor As Color

        ' AscetismFunction returns a pair: the colour in Item1 and the explanation in Item2.
        Dim AbstResult = AscetismFunction()

        explanation = AbstResult.Item2
        ABSTINENCEcolor = AbstResult.Item1

        If ascetismString.Trim.Length > 0 Then
            ' Trim drops the trailing space when the explanation is empty, so the line ends in
            ' "*".
            LineEntry(TypiconRichTextBox, "FASTING AND ABSTINENCE GUIDELINES: ", (ascetismString & " * " & explanation).Trim, True, , "CENTER")
            ' The label is put in front of whatever ASSIGN_FEAST left in the middle line, joined
            ' by " * ", or stands alone if that line is empty.
            If CalendarBoxMIDDLE.Text.Trim.Length > 0 Then
                CalendarBoxMIDDLE.Text = ascetismString & " * " & CalendarBoxMIDDLE.Text.Trim
            Else
                CalendarBoxMIDDLE.Text = ascetismString
            End If
        Else
            LineEntry(TypiconRichTextBox, "FASTING AND ABSTINENCE GUIDELINES: ", explanation.Trim, True, , "CENTER")
        End If

        ' The panel colour is set on every call, whether or not there is a label.
        DayPanel.BackColor = ABSTINENCEcolor

    End Sub

End Class
