Public Class LIST_TRIODION

    Private Sub LIST_TRIODION_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.SimilarCodeTankTableAdapter1.Fill(Me.Nordedor_QualeNorDataSet1.SimilarCodeTank)
            Me.CheckerBoardTableAdapter.Fill(Me.Nordedor_QualeNorDataSet1.CheckerBoard)
            Me.TriodionTableAdapter.Fill(Me.Nordedor_QualeNorDataSet1.Triodion)
        Catch ex As Exception
            ' The form still opens with whatever tables did fill.
            MessageBox.Show(ex.Message)
        End Try
        SimilarCodeTankDataGridView.Visible = False
        SimilarCodeTankDataGridView.SendToBack()
        TriodionDataGridView.Visible = True
    End Sub

    Private Sub TriodionDataGridView_Click(sender As Object, e As EventArgs) Handles TriodionDataGridView.Click
        ' Reset first, so a pick that matches no CheckerBoard row stays at zero and is reported as
        ' not occurring.
        CBIdTextBox.Text = 0
        ' A T-Index outside 1 to 350 is replaced by the main window's current T-Index.
        If Val(TriodionTxt.Text) < 1 Or Val(TriodionTxt.Text) > 350 Then TriodionTxt.Text = HeadForm.T_IndexTextBox.Text
        ' Both values go into the filter as bare numbers, so both boxes must hold numbers for it
        ' to parse.
        CheckerBoardBindingSource.Filter = "[cbMenaionQ] = " + DayofYearTxt.Text + " And [cbTriodionQ] = " + TriodionTxt.Text
        If Val(CBIdTextBox.Text) <= 0 Then
            MsgBox(T_FeastTextBox.Text + vbNewLine +
                   "D O E S     N O T     O C C U R      O N     " +
                   MonthName(HeadForm.DatePicker.Value.Month, True) + "-" +
                   CStr(HeadForm.DatePicker.Value.Day))
        Else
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
        ' Centres the form image on the paper, ignoring margins: 850-wide paper and a 400-wide
        ' form give x = 425 - 200 = 225.
        Dim x As Integer = (PrintDocument1.DefaultPageSettings.PaperSize.Width / 2) - (bm.Width / 2)
        Dim y As Integer = (PrintDocument1.DefaultPageSettings.PaperSize.Height / 2) - (bm.Height / 2)
        Me.DrawToBitmap(bm, New Rectangle(0, 0, Me.Width, Me.Height))
        e.Graphics.DrawImage(bm, x, y)

    End Sub
    Private Sub LIST_Print_Click(sender As Object, e As EventArgs) Handles LIST_Print.Click
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            PrintPreviewDialog1.ShowDialog()
        End If
        Close()
    End Sub

    Private Sub LIST_Close_Click(sender As Object, e As EventArgs) Handles LIST_Close.Click
        If SimilarCodeTankDataGridView.CurrentCell IsNot Nothing Then
            ' Only a current cell in the date grid sends a date back to the main window.
            HeadForm.DatePicker.Value = SimilarCodeTankDataGridView.CurrentCell.Value
        End If
        Close()
    End Sub

    Private Sub LIST_TRIODION_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dispose()
    End Sub
End Class
