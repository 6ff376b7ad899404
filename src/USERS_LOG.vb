''' <summary>
''' Fills the bound LOGUsers table when the form loads and saves all pending dataset changes when it
''' closes, letting the user keep the form open if saving fails.
''' </summary>
Public Class USERS_LOG

    Private Sub USERS_LOG_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.LOGUsersTableAdapter.Fill(Me.Nordedor_QualeNorDataSet.LOGUsers)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub USERS_LOG_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Validate and EndEdit commit uncommitted edits in the bound controls and the binding
        ' source, so UpdateAll sees them.
        Me.Validate()
        Me.LOGUsersBindingSource.EndEdit()
        Try
            Me.TableAdapterManager.UpdateAll(Me.Nordedor_QualeNorDataSet)
        Catch ex As Exception
            If MessageBox.Show(ex.Message & vbCrLf & "Close without saving?", Me.Text, MessageBoxButtons.YesNo) = DialogResult.No Then
                e.Cancel = True
                Return
            End If
        End Try
        Me.LOGUsersBindingSource.Dispose()
        Me.LOGUsersBindingSource = Nothing
    End Sub

End Class
