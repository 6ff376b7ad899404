''' <summary>
''' A form that fills three tables of one shared dataset and lists Triodion rows. Clicking the list
''' filters the CheckerBoard rows by the day-of-year and Triodion index boxes, and then either
''' reports that the feast does not occur or shows the matching SimilarCodeTank rows in place of the
''' list. Closing copies the selected cell into HeadForm's date picker. Printing picks a printer
''' first, then previews a bitmap of the whole form centred on the page.
''' </summary>
Public Class LIST_TRIODION

    Private Sub LIST_TRIODION_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.SimilarCodeTankTableAdapter1.Fill(Me.Nordedor_QualeNorDataSet1.SimilarCodeTank)
            Me.CheckerBoardTableAdapter.Fill(Me.Nordedor_QualeNorDataSet1.CheckerBoard)
            Me.TriodionTableAdapter.Fill(Me.Nordedor_QualeNorDataSet1.Triodion)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' This runs even when a fill failed and its message was shown, so the Triodion grid still
        ' appears, possibly empty.
        SimilarCodeTankDataGridView.Visible = False
        SimilarCodeTankDataGridView.SendToBack()
        TriodionDataGridView.Visible = True
    End Sub

    Private Sub TriodionDataGridView_Click(sender As Object, e As EventArgs) Handles TriodionDataGridView.Click
        ' Zeroed first, so the check below finds a positive id only if something sets it after the
        ' filter is applied.
        CBIdTextBox.Text = 0
        ' Val gives 0 for text that is not a number, so empty or non-numeric text also falls back
        ' to HeadForm's index; only 1 to 350 is kept.
        If Val(TriodionTxt.Text) < 1 Or Val(TriodionTxt.Text) > 350 Then TriodionTxt.Text = HeadForm.T_IndexTextBox.Text
        ' For example, day 45 and index 12 give "[cbMenaionQ] = 45 And [cbTriodionQ] = 12".
        CheckerBoardBindingSource.Filter = "[cbMenaionQ] = " + DayofYearTxt.Text + " And [cbTriodionQ] = " + TriodionTxt.Text
        If Val(CBIdTextBox.Text) <= 0 Then
            MsgBox(T_FeastTextBox.Text + vbNewLine +
                   "D O E S     N O T     O C C U R      O N     " +
                   MonthName(HeadForm.DatePicker.Value.Month, True) + "-" +
                   CStr(HeadForm.DatePicker.Value.Day))
        Else
            ' The found id selects the similar-code rows, and that grid replaces the Triodion list
            ' on screen.
            SimilarCodeTankBindingSource.Filter = "[SimilarCode] = " + CBIdTextBox.Text
            SimilarCodeTankDataGridView.Visible = True
            SimilarCodeTankDataGridView.BringToFront()
            TriodionDataGridView.Visible = False
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        PrintDocument1.DefaultPageSettings.Landscape = False
        PrintDocument1.DefaultPageSettings.Margins.Left = 50
        PrintDocument1.DefaultPageSettings.Margins.Right = 50
        PrintDocument1.DefaultPageSettings.Margins.Top = 80
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 50
        Dim bm As New Bitmap(Me.Width, Me.Height)
        ' The page is centred by halves: paper width 850 and form width 600 give x = 425 - 300 =
        ' 125.
        Dim x As Integer = (PrintDocument1.DefaultPageSettings.PaperSize.Width / 2) - (bm.Width / 2)
        Dim y As Integer = (PrintDocument1.DefaultPageSettings.PaperSize.Height / 2) - (bm.Height / 2)
        Me.DrawToBitmap(bm, New Rectangle(0, 0, Me.Width, Me.Height))
        DrawControls(Me, bm)
        e.Graphics.DrawImage(bm, x, y)
        bm.Dispose()

    End Sub

    ' Under Mono a control's DrawToBitmap paints the control alone, without the controls it holds:
    ' these are drawn over it, back to front, where they stand in the window.
    Private Sub DrawControls(Holder As Control, bm As Bitmap)
        For i As Integer = Holder.Controls.Count - 1 To 0 Step -1
            Dim Shown As Control = Holder.Controls(i)
            If Shown.Visible Then
                ' The screen position minus the form's location places each child at its offset
                ' from the form's outer corner.
                Shown.DrawToBitmap(bm, New Rectangle(Holder.RectangleToScreen(Shown.Bounds).Location - Me.Location, Shown.Size))
                DrawControls(Shown, bm)
            End If
        Next
    End Sub

    ' Mono's print preview leaves its printer button to the program: it prints the page on the
    ' printer that the print dialog chose.
    Private Sub PreviewToolBar_ButtonClick(sender As Object, e As ToolBarButtonClickEventArgs)
        If e.Button.ToolTipText = "Print" Then
            PrintDocument1.PrintController = New Printing.StandardPrintController()
            PrintDocument1.Print()
        End If
    End Sub
    Private Sub LIST_Print_Click(sender As Object, e As EventArgs) Handles LIST_Print.Click
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            ' Mono's print dialog gives the document a controller that prints on paper, through
            ' which the preview would print instead of showing the page: the preview gets its own.
            PrintDocument1.PrintController = New Printing.StandardPrintController()
            For Each Bar As ToolBar In PrintPreviewDialog1.Controls.OfType(Of ToolBar)()
                AddHandler Bar.ButtonClick, AddressOf PreviewToolBar_ButtonClick
            Next
            PrintPreviewDialog1.ShowDialog()
        End If
        ' The form closes whether or not a printer was chosen.
        Close()
    End Sub

    Private Sub LIST_Close_Click(sender As Object, e As EventArgs) Handles LIST_Close.Click
        If SimilarCodeTankDataGridView.CurrentCell IsNot Nothing Then
            ' The selected cell's value becomes HeadForm's date.
            HeadForm.DatePicker.Value = SimilarCodeTankDataGridView.CurrentCell.Value
        End If
        Close()
    End Sub

    Private Sub LIST_TRIODION_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The form is disposed as it closes, so this instance cannot be shown again.
        Dispose()
    End Sub
End Class
