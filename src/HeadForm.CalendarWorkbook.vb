Imports System.Data.OleDb

Partial Public Class HeadForm
    Inherits Form

    ''' <summary>
    ''' Resets font on columns A to H of row r, then applies rank styles in order: Sunday, M class,
    ''' Triodion, after-Cross, then Saturday or Sunday. Each later match overrides the earlier one,
    ''' so the last matching rank sets the style.
    ''' </summary>
    Private Sub MyExcelRoutine(ByVal oSheet As Object, ByVal r As Integer)
        ' c counts columns 1 to 8, A to H, and every column loop below reuses it, so each loop
        ' sets it back to 1 first.
        Dim c As Integer
        c = 1
        Do While c <= 8
            ' The reset gives every rank style the same base, since the FeastSetting routines
            ' restyle only column D and leave the other seven columns at plain size 10 with colour
            ' index 1.
            oSheet.Cells(r, c).Font.Bold = False
            oSheet.Cells(r, c).Font.size = 10
            oSheet.Cells(r, c).Font.colorindex = 1
            c = c + 1
        Loop
        ' This runs before the M class check, so any M class from 1 to 4 replaces the Sunday
        ' style.
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then
            ' Sundays thus start from the class 3 look in column D, bold at size 11 with colour
            ' index 1, even when no class box has a value.
            FeastSetting3Class(oSheet, r)
        End If
        ' The Menaion class is applied with no name or rank test, so any M class from 1 to 4
        ' styles the row, while values such as 0 or 5 leave the base or Sunday style.
        If Val(M_ClassTextBox.Text.Trim) = 1 Then
            FeastSetting1Class(oSheet, r)
        End If
        If Val(M_ClassTextBox.Text.Trim) = 2 Then
            FeastSetting2Class(oSheet, r)
        End If
        If Val(M_ClassTextBox.Text.Trim) = 3 Then
            FeastSetting3Class(oSheet, r)
        End If
        If Val(M_ClassTextBox.Text.Trim) = 4 Then
            FeastSetting4Class(oSheet, r)
        End If
        ' Val of an empty box gives 0. An empty class box passes the <= test but matches none of
        ' the cases 1 to 4, so it changes nothing.
        If TriodionIndex > -1 And TriodionIndex < 245 And Val(T_ClassTextBox.Text.Trim) <= Val(M_ClassTextBox.Text.Trim) Then
            If Val(T_ClassTextBox.Text.Trim) = 1 Then
                FeastSetting1Class(oSheet, r)
            End If
            If Val(T_ClassTextBox.Text.Trim) = 2 Then
                FeastSetting2Class(oSheet, r)
            End If
            If Val(T_ClassTextBox.Text.Trim) = 3 Then
                FeastSetting3Class(oSheet, r)
            End If
            If Val(T_ClassTextBox.Text.Trim) = 4 Then
                FeastSetting4Class(oSheet, r)
            End If
        End If
        ' AfterCrossFeastIndex 0 to 105 counts, which includes 105, the highest value
        ' SundaysIndexChanges assigns; the class test works as for the Triodion.
        If AfterCrossFeastIndex > -1 And AfterCrossFeastIndex < 106 And Val(AC_ClassTextBox.Text.Trim) <= Val(M_ClassTextBox.Text.Trim) Then
            If Val(AC_ClassTextBox.Text.Trim) = 1 Then
                FeastSetting1Class(oSheet, r)
            End If
            If Val(AC_ClassTextBox.Text.Trim) = 2 Then
                FeastSetting2Class(oSheet, r)
            End If
            If Val(AC_ClassTextBox.Text.Trim) = 3 Then
                FeastSetting3Class(oSheet, r)
            End If
            If Val(AC_ClassTextBox.Text.Trim) = 4 Then
                FeastSetting4Class(oSheet, r)
            End If
        End If
        ' A feast only counts when its name box has text.
        Select Case DatePicker.Value.DayOfWeek
            Case DayOfWeek.Sunday
                If SSUN_FeastTextBox.Text.Trim.Length > 0 And Val(SSUN_ClassTextBox.Text.Trim) <= Val(M_ClassTextBox.Text.Trim) Then
                    If Val(SSUN_ClassTextBox.Text.Trim) = 1 Then
                        FeastSetting1Class(oSheet, r)
                    End If
                    If Val(SSUN_ClassTextBox.Text.Trim) = 2 Then
                        FeastSetting2Class(oSheet, r)
                    End If
                    If Val(SSUN_ClassTextBox.Text.Trim) = 3 Then
                        FeastSetting3Class(oSheet, r)
                    End If
                    If Val(SSUN_ClassTextBox.Text.Trim) = 4 Then
                        FeastSetting4Class(oSheet, r)
                    End If
                End If
            Case DayOfWeek.Saturday
                ' Saturday uses its own name and class boxes under the same rules; Monday to
                ' Friday add no further rank.
                If SSAT_FeastTextBox.Text.Trim.Length > 0 And Val(SSAT_ClassTextBox.Text.Trim) <= Val(M_ClassTextBox.Text.Trim) Then
                    If Val(SSAT_ClassTextBox.Text.Trim) = 1 Then
                        FeastSetting1Class(oSheet, r)
                    End If
                    If Val(SSAT_ClassTextBox.Text.Trim) = 2 Then
                        FeastSetting2Class(oSheet, r)
                    End If
                    If Val(SSAT_ClassTextBox.Text.Trim) = 3 Then
                        FeastSetting3Class(oSheet, r)
                    End If
                    If Val(SSAT_ClassTextBox.Text.Trim) = 4 Then
                        FeastSetting4Class(oSheet, r)
                    End If
                End If
        End Select
        ' ToLongDateString uses the current culture, so the date text follows the machine's
        ' regional settings.
        oSheet.Cells(r, 1).Value = DatePicker.Value.ToLongDateString
        oSheet.Cells(r, 2).HorizontalAlignment = 3
        ' The tone is written only on Sundays. On other days column B keeps whatever it already
        ' holds.
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then
            oSheet.Cells(r, 2).Value = WeeklyTone
        End If
        ' Column C gets colour index 3 on every row, even when no marker is written.
        oSheet.Cells(r, 3).Font.colorindex = 3
        oSheet.Cells(r, 3).HorizontalAlignment = 3
        ' An empty marker writes nothing, so column C keeps any earlier value; COLOR_PAGES fills
        ' OctaveMarker and may set a dagger or blank it.
        If OctaveMarker.Text.Trim.Length > 0 Then
            oSheet.Cells(r, 3).Value = OctaveMarker.Text.Trim
        End If
        ' Columns D to H are always overwritten, so an empty box clears its cell.
        oSheet.Cells(r, 4).Value = CalendarBoxMIDDLE.Text.Trim
        oSheet.Cells(r, 5).Value = CalendarBoxBOTTOM.Text.Trim
        oSheet.Cells(r, 6).Value = CalendarOrthrosBox.Text.Trim
        oSheet.Cells(r, 7).Value = CalendarEpistleBox.Text.Trim
        oSheet.Cells(r, 8).Value = CalendarGospelBox.Text.Trim
        'AutoFit
        oRange = oSheet.Range(oSheet.Cells(1, 1), oSheet.Cells(366, 8))
        oRange.EntireColumn.AutoFit()
        'INDEX
        Select Case DayPanel.BackColor
            ' Select Case on a Color uses Color equality, which also compares whether the colour
            ' is a named one, so only the named colours listed match; any other panel colour
            ' leaves the row's fill unchanged. Cyan and Wheat give the same index.
            Case Color.Cyan
                c = 1
                Do While c <= 8
                    oSheet.Cells(r, c).Interior.ColorIndex = 34
                    c = c + 1
                Loop
            Case Color.Gainsboro
                c = 1
                Do While c <= 8
                    oSheet.Cells(r, c).Interior.ColorIndex = 0
                    c = c + 1
                Loop
            Case Color.Violet
                c = 1
                Do While c <= 8
                    oSheet.Cells(r, c).Interior.ColorIndex = 38
                    c = c + 1
                Loop
            Case Color.Wheat
                c = 1
                Do While c <= 8
                    oSheet.Cells(r, c).Interior.ColorIndex = 34
                    c = c + 1
                Loop
            Case Color.Yellow
                c = 1
                Do While c <= 8
                    oSheet.Cells(r, c).Interior.ColorIndex = 6
                    c = c + 1
                Loop
        End Select
        'header
        With oSheet.Range("A1", "H1")
            .Font.Bold = True
            .Font.Underline = True
            .Font.Name = "Verdana"
            oSheet.Range("A1").Value = "Date"
            oSheet.Range("B1").Value = "Tone"
            oSheet.range("C1").value = "Octave"
            oSheet.Range("D1").Value = "Feast(s) (Center of Box)"
            oSheet.Range("E1").Value = "Feast(s) (Bottom of Box)"
            oSheet.Range("F1").Value = "Orthros Gospel"
            oSheet.Range("G1").Value = "Epistle"
            oSheet.Range("H1").Value = "Gospel"
        End With
    End Sub
End Class
