' Saves edits, builds formatted text in a RichTextBox and handles several form events. The save
' handler commits pending edits in four binding sources, then writes each dataset table back
' through its table adapter. LineEntry appends a red upper-case title and a black body, calling
' ScreenAlign after each append so the new text takes the requested alignment. One ListChanged
' handler serves many binding sources and walks the control tree to blank text boxes bound to any
' source left with no rows.
Imports System.Drawing.Text
Imports MelvoTor.nordedor_QualeNorDataSetTableAdapters
Imports System.Data.SqlClient
Partial Public Class HeadForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub SaveMenaion_Click(sender As Object, e As EventArgs) Handles SaveMenaion.Click

        ' Validate runs first so the focused control's value reaches its binding before EndEdit
        ' commits the current row; otherwise the last typed value could be left out of the save.
        Validate()
        MvReadingsBindingSource.EndEdit()
        WorkMenaionBindingSource.EndEdit()
        DetailedMenaionBindingSource.EndEdit()
        MenaionBindingSource.EndEdit()
        ' Each Update sends only that table's added, changed and deleted rows, in the order
        ' written here.
        MvReadingsTableAdapter.Update(Nordedor_QualeNorDataSet.mvReadings)
        WorkMenaionTableAdapter.Update(Nordedor_QualeNorDataSet.WorkMenaion)
        DetailedMenaionTableAdapter.Update(Nordedor_QualeNorDataSet.DetailedMenaion)
        MenaionTableAdapter.Update(Nordedor_QualeNorDataSet.Menaion)
    End Sub
    Private Sub LineEntry(ScreenToUse As RichTextBox, Title As String, Body As String, SameLine As Boolean, Optional PrecedingLine As Boolean = False, Optional TextPosition As String = "Left")
        Dim Leader As String
        ' "Final" is removed anywhere in the title, so "Troparion Final" becomes "Troparion " and
        ' is written as "TROPARION".
        Title = Title.Replace("Final", "")
        ' Nothing is written when both parts are blank after trimming; a title with a blank body
        ' still writes the title.
        If Body.Trim.Length > 0 Or Title.Trim.Length > 0 Then
            Leader = ""
            If PrecedingLine Then Leader = vbCrLf
            With ScreenToUse
                .AppendText(vbCrLf)
                ' The colour is set before appending so it applies to the text appended next.
                .SelectionColor = Color.Red
                ScreenAlign(ScreenToUse, TextPosition)
                .AppendText(Leader + Title.Trim.ToUpper)
                .SelectionColor = Color.Black
                ScreenAlign(ScreenToUse, TextPosition)
                ' With SameLine the body follows the title after a space; otherwise it starts on a
                ' new line.
                If Not SameLine Then
                    .AppendText(vbCrLf + Body.Trim)
                    ScreenAlign(ScreenToUse, TextPosition)
                Else
                    .AppendText(" " + Body.Trim)
                    ScreenAlign(ScreenToUse, TextPosition)
                End If

            End With

        End If
    End Sub

    Private Sub ScreenAlign(Scrn As RichTextBox, Pos As String)
        ' The match ignores case, and any value other than center or right, including "Left",
        ' falls through to left alignment.
        Select Case Pos.ToUpper
            Case "CENTER"
                With Scrn
                    .SelectionAlignment = HorizontalAlignment.Center
                End With
                Return

            Case "RIGHT"
                With Scrn
                    .SelectionAlignment = HorizontalAlignment.Right
                End With
                Return
        End Select

        With Scrn
            .SelectionAlignment = HorizontalAlignment.Left
        End With

    End Sub


    Private Sub Coordinate_Click(sender As Object, e As EventArgs) Handles Coordinate.Click
        ' The chosen date is added after whatever caption the dialog already has.
        LIST_TRIODION.Text = LIST_TRIODION.Text + " " + DatePicker.Value.ToShortDateString
        LIST_TRIODION.DayofYearTxt.Text = CalendarIndex
        LIST_TRIODION.ShowDialog()

    End Sub

    Private Sub BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles MenaionBindingSource.ListChanged, TriodionBindingSource.ListChanged, DetailedMenaionBindingSource.ListChanged, WorkMenaionBindingSource.ListChanged, MvReadingsBindingSource.ListChanged, DetailedTriodionBindingSource.ListChanged, TvReadingsBindingSource.ListChanged, AfterCrossBindingSource.ListChanged, SpecialSunBindingSource.ListChanged, DetailedSSunBindingSource.ListChanged, SSnReadingsBindingSource.ListChanged, SpecialSaturdayBindingSource.ListChanged, DetailedSSatBindingSource.ListChanged, SStReadingsBindingSource.ListChanged, DailyBindingSource.ListChanged, DetailedDailyBindingSource.ListChanged, OCTOECHOSBindingSource.ListChanged, EothenaBindingSource.ListChanged, CalculatedTableBindingSource.ListChanged, CheckerBoardBindingSource.ListChanged, TRISAGIONtextBindingSource.ListChanged, LOGUsersBindingSource.ListChanged, SimilarCodeTankBindingSource.ListChanged
        ' A filter that leaves no row blanks the text boxes bound to it, as .NET's bindings do;
        ' Mono's keep the last row's values, which would leak into the composed page.
        If sender.Count > 0 Then Return
        ' The search starts at the form itself and passes the sender on as the source whose bound
        ' boxes are cleared.
        ClearBoundBoxes(Me, sender)
    End Sub

    Private Sub ClearBoundBoxes(Parent As Control, Source As BindingSource)
        For Each Child As Control In Parent.Controls
            ' The recursion reaches text boxes inside nested containers such as tab pages; only a
            ' TextBox with a binding to that exact source is cleared.
            If TypeOf Child Is TextBox AndAlso Child.DataBindings.Cast(Of Binding).Any(Function(b) b.DataSource Is Source) Then Child.Text = ""
            ClearBoundBoxes(Child, Source)
        Next
    End Sub

    Private Sub TabPage8_DoubleClick(sender As Object, e As EventArgs) Handles TabPage8.DoubleClick
        USERS_LOG.ShowDialog()
    End Sub

    Private Sub HeadForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Pooled connections are released before Environment.Exit ends the whole process with exit
        ' code 0.
        SqlConnection.ClearAllPools()
        Dispose()
        Environment.Exit(0)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only on explicit disposal, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
