''' <summary>
''' Shows a consent message about the data CyberTypicon records, styles parts of that text when the
''' form loads, and sets HeadForm.AcceptKEEPINGYourDATA to True only when Yes is clicked. Clicking
''' No or closing the form otherwise leaves that flag unchanged.
''' </summary>
Public Class KEEPINGYourDATAWarning
    Private Sub LOGWarning_Load(sender As Object, e As EventArgs) Handles Me.Load
        LOGRichTextBox.Text = "CYBERTYPICON  VERSION  " + Application.ProductVersion + vbNewLine + vbNewLine +
            "CYBERTYPICON AUTOMATICALLY RECORDS THE FOLLOWING INFORMATION WHEN YOU USE IT:" + vbNewLine + vbNewLine +
            "1.  The date and time you connect to the CyberTypicon database." + vbNewLine +
            "2.  Your computer name." + vbNewLine +
            "3.  The user's name and email address." + vbNewLine +
            "4.  Your operating system." + vbNewLine + vbNewLine +
            "WE DO NOT COLLECT ANY OTHER DATA." + vbNewLine +
            "WE DO NOT DISCLOSE, SHARE, OR SELL THIS DATA." + vbNewLine +
            "THIS DATA IS USED ONLY TO IMPROVE CYBERTYPICON." + vbNewLine +
            "THIS DATA IS PERIODICALLY DELETED." + vbNewLine + vbNewLine + vbNewLine +
            "DO YOU CONSENT TO RECORDING THESE FOUR (4) ITEMS?"

        ' Every styling range is counted back from the end of the text, so editing any wording of
        ' the message shifts which characters turn red, bold or underlined.
        LOGRichTextBox.Select(LOGRichTextBox.TextLength - 52, 52)
        LOGRichTextBox.SelectionColor = Color.Red
        LOGRichTextBox.Select(LOGRichTextBox.TextLength - 370, 155)
        LOGRichTextBox.SelectionFont = New Font(LOGRichTextBox.SelectionFont, FontStyle.Bold)
        LOGRichTextBox.Select(LOGRichTextBox.TextLength - 450, 80)
        LOGRichTextBox.SelectionFont = New Font(LOGRichTextBox.SelectionFont, FontStyle.Underline)
        ' Alignment is applied last, over all the text, so every paragraph is centred without
        ' disturbing the colour and font ranges set above.
        LOGRichTextBox.SelectAll()
        LOGRichTextBox.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    Private Sub LOGYesButton_Click(sender As Object, e As EventArgs) Handles LOGYesButton.Click
        HeadForm.AcceptKEEPINGYourDATA = True
        Me.Close()
    End Sub

    Private Sub LOGNoButton_Click(sender As Object, e As EventArgs) Handles LOGNoButton.Click
        Me.Close()
    End Sub

    Private Sub LOGWarning_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Disposes the form as it closes, whichever button or action closed it.
        MyBase.Dispose()
    End Sub
End Class
