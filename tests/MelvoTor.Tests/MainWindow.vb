Imports MelvoTor
Imports MelvoTor.nordedor_QualeNorDataSetTableAdapters

' The program's main window in this process, started once as the program starts it: the default
' instance of HeadForm, the consent dialog answered YES and the access code MASTER. Closing it
' would end the process, so it stays open for all tests.
Public Module MainWindow

    Private Started As HeadForm

    ' The bound controls whose text changed off the window's thread, from its start on.
    Public ReadOnly ChangedOffItsThread As New List(Of String)

    Public Function Main() As HeadForm
        If Started Is Nothing Then
            Answer("W A R N I N G", Sub(f) Click(f, "YES"))
            Answer("CYBERTYPICON Version", Sub(f) Enter(f, "MASTER"))
            Started = OnUi(Function()
                               Dim Window As HeadForm = MelvoTor.My.MyProject.Forms.HeadForm
                               Dim Ui = Threading.Thread.CurrentThread
                               For Each Bound In AllControls(Window).Where(Function(c) c.DataBindings.Count > 0)
                                   AddHandler Bound.TextChanged, Sub(s, e)
                                                                     If Threading.Thread.CurrentThread Is Ui Then Return
                                                                     SyncLock ChangedOffItsThread
                                                                         ChangedOffItsThread.Add(CType(s, Control).Name)
                                                                     End SyncLock
                                                                 End Sub
                               Next
                               Window.Show()
                               Return Window
                           End Function)
            Assert.True(WaitFor(Function() Not Started.overlaypanel.Visible AndAlso Started.DatePicker.Value = Today), "the main window did not finish loading")
        End If
        Return Started
    End Function

    ' Moves the date picker to Day, which composes that day's page.
    Public Sub ShowDay(Day As Date)
        Dim Window = Main()
        OnUi(Sub() Window.DatePicker.Value = Day)
    End Sub

    ' The composed page, one trimmed line each.
    Public Function PageLines() As String()
        Dim Window = Main()
        Return OnUi(Function() Window.TypiconRichTextBox.Text.Split({vbCrLf, vbLf, vbCr}, StringSplitOptions.None).Select(Function(l) l.Trim()).ToArray())
    End Function

    ' A fresh fill of the LOGUsers table, through the program's own adapter.
    Public Function LogRows() As nordedor_QualeNorDataSet.LOGUsersDataTable
        Dim Rows As New nordedor_QualeNorDataSet.LOGUsersDataTable()
        Call New LOGUsersTableAdapter().Fill(Rows)
        Return Rows
    End Function

End Module
