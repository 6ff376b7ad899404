' Adds the kinonikon, hirmos and post-communion lines to the typicon text box, choosing each text
' from a short code or from the calendar and triodion indexes. It also sets the middle calendar
' box color and octave marker, and handles the buttons that step the date, resize the form and
' print. The calendar export walks the date picker through every day of the picked year, passing
' each day to MyExcelRoutine as one worksheet row. It then restores the original date and saves
' the workbook.
Imports System.Drawing.Printing
Imports System.Data.OleDb

Partial Public Class HeadForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The code is trimmed and uppercased, so " dm " matches "DM". "N" writes nothing, and any
    ''' other code, including an empty one, writes the DD text alone. Two-letter codes join two
    ''' sources with " AND ", in the order the case lists them. For example, "MT" gives the DM text,
    ''' then " AND ", then the Dt text.
    ''' </summary>
    Private Sub ASSIGN_KINONIKON()
        Select Case CBKinonikonTextBox.Text.Trim().ToUpper()
            Case "M"
                LineEntry(TypiconRichTextBox, "KINONIKON: ", DM_KinonikonTextBox.Text, True, True, "Left")
            Case "T"
                LineEntry(TypiconRichTextBox, "KINONIKON: ", Dt_KinonikonTextBox.Text, True, True, "Left")
            Case "DM"
                LineEntry(TypiconRichTextBox, "KINONIKON: ", DD_KinonikonTextBox.Text.Trim() & " AND " & DM_KinonikonTextBox.Text, True, True, "Left")
            Case "TM"
                LineEntry(TypiconRichTextBox, "KINONIKON: ", Dt_KinonikonTextBox.Text.Trim() & " AND " & DM_KinonikonTextBox.Text, True, True, "Left")
            Case "MT"
                LineEntry(TypiconRichTextBox, "KINONIKON: ", DM_KinonikonTextBox.Text.Trim() & " AND " & Dt_KinonikonTextBox.Text, True, True, "Left")
            Case "DT"
                LineEntry(TypiconRichTextBox, "KINONIKON: ", DD_KinonikonTextBox.Text.Trim() & " AND " & Dt_KinonikonTextBox.Text, True, True, "Left")
            Case "N"
                Exit Sub
            Case Else
                LineEntry(TypiconRichTextBox, "KINONIKON: ", DD_KinonikonTextBox.Text, True, True, "Left")
        End Select
    End Sub

    ''' <summary>
    ''' The default text stays unless a case below replaces it, and the title stays empty if no case
    ''' matches. That leaves the heading as just "POST-COMMUNION ".
    ''' </summary>
    Private Sub ASSIGN_POST_COMMUNION()
        Dim PostCommunionText As String, TroparionTitle As String

        PostCommunionText = "We have seen the true Light, we have received the heavenly Spirit, we have found the true faith, worshipping the undivided Trinity who has saved us."
        TroparionTitle = ""

        Select Case CalendarIndex
            Case 1, 6, 7, 219, 258, 360, 361
                TroparionTitle = M_Troparion1TextBox.Text.Trim()
                PostCommunionText = DM_Troparion1TextBox.Text.Trim()
            Case 14, 226, 265, 366
                TroparionTitle = M_Troparion1TextBox.Text.Trim()
                PostCommunionText = DM_Troparion1TextBox.Text.Trim()
        End Select

        ' This select runs after the calendar one, so when both match, the triodion choice wins.
        ' For example, CalendarIndex 1 with TriodionIndex 80 yields the Pascha troparion.
        Select Case TriodionIndex
            Case 49, 69, 70
                TroparionTitle = T_Troparion1TextBox.Text.Trim()
                PostCommunionText = Dt_Troparion1TextBox.Text.Trim()
            Case 77 To 115
                TroparionTitle = "Troparion of Pascha (Tone 5)"
                PostCommunionText = "Christ Is risen from the dead, And by his death he has trampled upon death, And has given life to those who were in the tombs."
            Case 74, 76
                TroparionTitle = T_Troparion2TextBox.Text.Trim()
                PostCommunionText = Dt_Troparion2TextBox.Text.Trim()
            Case 116 To 126
                TroparionTitle = T_Troparion1TextBox.Text.Trim()
                PostCommunionText = Dt_Troparion1TextBox.Text.Trim()
        End Select
        LineEntry(TypiconRichTextBox, "POST-COMMUNION ".ToUpper() & TroparionTitle, PostCommunionText, True, True, "Left")
    End Sub

    Private Sub COLOR_PAGES()
        CalendarBoxMIDDLE.ForeColor = Color.Black
        OctaveMarker.Text = CellengthTextBox.Text

        Select Case TriodionIndex
            Case 69, 70, 74 To 84, 101, 115 To 124, 126 To 132
                OctaveMarker.Text = "†"
        End Select

        ' For calendar days 33 to 40, the marker is cleared once the day is past the leave-taking
        ' day of year. This check runs after the triodion one, so it also clears a dagger. For
        ' example, day 38 with a leave-taking on day 36 leaves an empty marker.
        If CalendarIndex > 32 And CalendarIndex < 41 Then
            If CalendarIndex > LeaveTakingPresentation.DayOfYear Then OctaveMarker.Text = ""
        End If

        ' Val reads the leading number and gives 0 for empty or non-numeric text, so blank class
        ' boxes never turn the box red.
        If Val(T_ClassTextBox.Text) = 1 Or Val(M_ClassTextBox.Text) = 1 Or Val(M_ClassTextBox.Text) = 2 Then CalendarBoxMIDDLE.ForeColor = Color.Red

    End Sub

    Private Sub ASSIGN_HIRMOS()
        ' Unlike the kinonikon code, this one is only uppercased, not trimmed, so a code with
        ' spaces around it falls to the calendar hirmos.
        Select Case CBHirmosTextBox.Text.ToUpper()
            Case "T"
                LineEntry(TypiconRichTextBox, "HIRMOS: ", Dt_HirmosTextBox.Text, True, True, "Left")
            Case "M"
                LineEntry(TypiconRichTextBox, "HIRMOS: ", DM_HirmosTextBox.Text, True, True, "Left")
            Case Else
                LineEntry(TypiconRichTextBox, "HIRMOS: ", HirmosCalTextBox.Text, True, True, "Left")
        End Select
    End Sub

    Private Sub PlusOneDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusOneDay.Click
        DatePicker.Value = DateAdd("d", 1, DatePicker.Value)
    End Sub

    Private Sub MinusOneDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinusOneDay.Click
        DatePicker.Value = DateAdd("d", -1, DatePicker.Value)
    End Sub

    Private Sub PlusOneWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusOneWeek.Click
        DatePicker.Value = DateAdd("d", 7, DatePicker.Value)
    End Sub

    Private Sub MinusOneWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinusOneWeek.Click
        DatePicker.Value = DateAdd("d", -7, DatePicker.Value)
    End Sub

    Private Sub PlusOneYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusOneYear.Click
        ' A year step from 29 February lands on 28 February when the target year is not a leap
        ' year.
        DatePicker.Value = DateAdd("yyyy", 1, DatePicker.Value)
    End Sub

    Private Sub MinusOneYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinusOneYear.Click
        DatePicker.Value = DateAdd("yyyy", -1, DatePicker.Value)
    End Sub

    Private Sub OPENCLOSEtabs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPENCLOSEtabs.Click
        ' The size flips only when it exactly equals MinimumSize or MaximumSize. After a manual
        ' resize to any other size, a click changes nothing.
        Select Case Me.Size
            Case MinimumSize : Me.Size = MaximumSize
            Case MaximumSize : Me.Size = MinimumSize
        End Select
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub PRINTtypiconBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTtypiconBTN.Click
        TypiconRichTextBox.SelectionStart = TypiconRichTextBox.Text.Length
        TypiconRichTextBox.SelectionLength = 0

        TypiconRichTextBox.PrintRichTextContents()

        ' Stepping forward then back ends on the same date, but it changes Value twice, so the
        ' picker's ValueChanged event fires again for the current day.
        DatePicker.Value = DateAdd(DateInterval.Day, 1, DatePicker.Value)
        DatePicker.Value = DateAdd(DateInterval.Day, -1, DatePicker.Value)
    End Sub

    Private Sub PRINTcalendarBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTcalendarBTN.Click
        Dim OrigYear As Integer, OrigDate As Date, DayOfYear As Integer
        Dim oExcel, oBooks, oSheet As Object

        ' The picked date's year also names the saved file, e.g. CALENDAR2024.xlsx.
        OrigYear = DatePicker.Value.Year
        OrigDate = DatePicker.Value
        ' The implicit string-to-date conversion gives 1 January whether the culture reads month
        ' or day first.
        DatePicker.Value = "1/1/" & OrigYear
        DayOfYear = DatePicker.Value.DayOfYear
        oExcel = CreateObject("Excel.Application")
        oBooks = oExcel.Workbooks.Add
        oSheet = oBooks.Worksheets(1)
        oSheet.cells.Font.Name = "Arial"

        Do
            ' The row is the day of year plus one, so 1 January fills row 2. The loop ends once
            ' the date reaches the next year, writing 365 or 366 rows.
            MyExcelRoutine(oSheet, DayOfYear + 1)
            DatePicker.Value = DateAdd("d", 1, DatePicker.Value)
            DayOfYear = DatePicker.Value.DayOfYear
        Loop Until DatePicker.Value.Year <> OrigYear
        DatePicker.Value = OrigDate
        ' Excel is quit whether or not a folder is chosen, so cancelling discards the workbook.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            oBooks.SaveAs(FolderBrowserDialog1.SelectedPath.ToString() & "/" & "CALENDAR" & OrigYear & ".xlsx")
            MsgBox("Completed Transfering to Excel", , "Operation Completed")
        End If
        oExcel.Quit()

    End Sub

    ''' <summary>
    ''' Each FeastSetting routine formats column 4 of row r only. Class 1 is bold red at size 11,
    ''' class 2 plain red at 11, and class 3 bold black at 11. Colorindex 3 and 1 are red and black
    ''' in Excel's default palette.
    ''' </summary>
    Private Sub FeastSetting1Class(ByVal oSheet As Object, ByVal r As Object)
        oSheet.Cells(r, 4).Font.Bold = True
        oSheet.Cells(r, 4).Font.size = 11
        oSheet.Cells(r, 4).Font.colorindex = 3
    End Sub

    Private Sub FeastSetting2Class(ByVal oSheet As Object, ByVal r As Object)
        oSheet.Cells(r, 4).Font.Bold = False
        oSheet.Cells(r, 4).Font.size = 11
        oSheet.Cells(r, 4).Font.colorindex = 3
    End Sub

    Private Sub FeastSetting3Class(ByVal oSheet As Object, ByVal r As Object)
        oSheet.Cells(r, 4).Font.Bold = True
        oSheet.Cells(r, 4).Font.size = 11
        oSheet.Cells(r, 4).Font.colorindex = 1
    End Sub

    ''' <summary>
    ''' Class 4 differs from class 3 only by the smaller size, 10.
    ''' </summary>
    Private Sub FeastSetting4Class(ByVal oSheet As Object, ByVal r As Object)
        oSheet.Cells(r, 4).Font.Bold = True
        oSheet.Cells(r, 4).Font.size = 10
        oSheet.Cells(r, 4).Font.colorindex = 1
    End Sub
End Class
