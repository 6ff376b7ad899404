Public Class AutoInstall
    Private Sub AutoInstall_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' No download server is at hand: the dialog names both versions and tells that the
        ' program closes, so that the new version can be installed.
        InstallRichTextBox.Text = "CYBERTYPICON  UPDATE" + vbNewLine + vbNewLine +
            "INSTALLED VERSION:  " + Application.ProductVersion + vbNewLine +
            "VERSION TO INSTALL:  " + HeadForm.DSt_Field1TextBox.Text + vbNewLine + vbNewLine +
            "CYBERTYPICON NOW CLOSES SO THAT THE NEW VERSION CAN BE INSTALLED."

        InstallRichTextBox.SelectAll()
        InstallRichTextBox.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    Private Sub InstallCloseButton_Click(sender As Object, e As EventArgs) Handles InstallCloseButton.Click
        Me.Close()
    End Sub
End Class
