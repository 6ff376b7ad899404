Imports System.Threading

' Runs the program's forms on one message-loop thread, as the program does, and answers its
' dialogs: each answer waits for a form whose title holds the given text, then acts on it.
Public Module UiThread

    Private Marshal As Control
    Private ReadOnly Answers As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private Started As Boolean
    Private Stuck As Boolean

    Private Sub Start()
        If Started Then Return
        Started = True
        Dim Ready As New ManualResetEvent(False)
        Dim Loop1 As New Thread(
            Sub()
                Marshal = New Control()
                Marshal.CreateControl()
                Dim Watch As New Windows.Forms.Timer With {.Interval = 150}
                AddHandler Watch.Tick, AddressOf AnswerDialogs
                Watch.Start()
                Ready.Set()
                Application.Run()
            End Sub)
        Loop1.IsBackground = True
        Loop1.SetApartmentState(ApartmentState.STA)
        Loop1.Start()
        Ready.WaitOne()
    End Sub

    ' Runs Work on the loop thread. A dialog that no answer fits would hold the loop for good, so
    ' after 20 minutes this and every later call fail.
    Public Function OnUi(Of T)(Work As Func(Of T)) As T
        Start()
        Assert.False(Stuck, "the message loop is held by an unanswered dialog")
        Dim Call1 = Marshal.BeginInvoke(Work)
        Stuck = Not Call1.AsyncWaitHandle.WaitOne(TimeSpan.FromMinutes(20))
        Assert.False(Stuck, "the message loop is held by an unanswered dialog")
        Return CType(Marshal.EndInvoke(Call1), T)
    End Function

    Public Sub OnUi(Work As Action)
        OnUi(Function()
                 Work()
                 Return True
             End Function)
    End Sub

    ' Queues an answer for the next dialog whose title contains TitlePart, or whose class is named so.
    Public Sub Answer(TitlePart As String, Act As Action(Of Form))
        SyncLock Answers
            Answers.Add(New KeyValuePair(Of String, Action(Of Form))(TitlePart, Act))
        End SyncLock
    End Sub

    Public Function PendingAnswers() As Integer
        SyncLock Answers
            Return Answers.Count
        End SyncLock
    End Function

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        Dim Pending As KeyValuePair(Of String, Action(Of Form))
        SyncLock Answers
            If Answers.Count = 0 Then Return
            Pending = Answers(0)
        End SyncLock
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Open.Visible AndAlso (Open.Text.Contains(Pending.Key) OrElse Open.GetType().Name = Pending.Key) Then
                SyncLock Answers
                    Answers.RemoveAt(0)
                End SyncLock
                Pending.Value.Invoke(Open)
                Return
            End If
        Next
    End Sub

    ' Every control of a form, nested ones included.
    Public Function AllControls(Parent As Control) As List(Of Control)
        Dim Found As New List(Of Control)
        For Each Child As Control In Parent.Controls
            Found.Add(Child)
            Found.AddRange(AllControls(Child))
        Next
        Return Found
    End Function

    ' Clicks the button whose text is Caption.
    Public Sub Click(Dialog As Form, Caption As String)
        AllControls(Dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = Caption).PerformClick()
    End Sub

    ' Types into the dialog's text box and presses OK: the VB InputBox.
    Public Sub Enter(Dialog As Form, Entry As String)
        AllControls(Dialog).OfType(Of TextBox).First().Text = Entry
        Click(Dialog, "OK")
    End Sub

    ' Pumps the loop until Done is true or the time is up.
    Public Function WaitFor(Done As Func(Of Boolean), Optional Seconds As Integer = 60) As Boolean
        Dim Until As Date = Now.AddSeconds(Seconds)
        Do
            If OnUi(Function() Done()) Then Return True
            Thread.Sleep(100)
        Loop While Now < Until
        Return False
    End Function

End Module
