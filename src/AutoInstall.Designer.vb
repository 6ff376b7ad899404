<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AutoInstall
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.InstallCloseButton = New System.Windows.Forms.Button()
        Me.InstallRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'InstallCloseButton
        '
        Me.InstallCloseButton.BackColor = System.Drawing.SystemColors.Info
        Me.InstallCloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.InstallCloseButton.ForeColor = System.Drawing.Color.Firebrick
        Me.InstallCloseButton.Location = New System.Drawing.Point(158, 305)
        Me.InstallCloseButton.Margin = New System.Windows.Forms.Padding(2)
        Me.InstallCloseButton.Name = "InstallCloseButton"
        Me.InstallCloseButton.Size = New System.Drawing.Size(246, 51)
        Me.InstallCloseButton.TabIndex = 0
        Me.InstallCloseButton.Text = "CLOSE"
        Me.InstallCloseButton.UseVisualStyleBackColor = False
        '
        'InstallRichTextBox
        '
        Me.InstallRichTextBox.Location = New System.Drawing.Point(3, 4)
        Me.InstallRichTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.InstallRichTextBox.Name = "InstallRichTextBox"
        Me.InstallRichTextBox.ReadOnly = True
        Me.InstallRichTextBox.Size = New System.Drawing.Size(556, 295)
        Me.InstallRichTextBox.TabIndex = 1
        Me.InstallRichTextBox.Text = ""
        '
        'AutoInstall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 362)
        Me.ControlBox = False
        Me.Controls.Add(Me.InstallRichTextBox)
        Me.Controls.Add(Me.InstallCloseButton)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "AutoInstall"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "U P D A T E"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents InstallCloseButton As Button
    Friend WithEvents InstallRichTextBox As RichTextBox
End Class
