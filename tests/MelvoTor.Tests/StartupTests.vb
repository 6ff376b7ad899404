Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports MelvoTor
Imports MelvoTor.nordedor_QualeNorDataSetTableAdapters

' The start-up paths, run on the built program in a child process and answered through the
' display with xdotool, since a start that ends closes the whole process.
Public Class StartupTests

    ''' <summary>
    ''' Starts the built program under mono as its own process, so a start-up path that closes the
    ''' program ends only that process and not the test run. The path is quoted so that spaces in it
    ''' survive.
    ''' </summary>
    Private Shared Function StartProgram() As Process
        Dim Exe = GetType(HeadForm).Assembly.Location
        Dim Info As New ProcessStartInfo("mono", """" & Exe & """") With {.UseShellExecute = False}
        Return Process.Start(Info)
    End Function

    ''' <summary>
    ''' Output is trimmed, so a search that finds no window yields an empty string.
    ''' </summary>
    Private Shared Function Xdotool(Arguments As String) As String
        Return JobTests.Command("xdotool", Arguments).Trim()
    End Function

    ' Waits for the window named Name (a pattern), types Entry there if given, presses Keys,
    ' and waits until that window is gone.
    Private Shared Sub Reply(Name As String, Optional Entry As String = Nothing, Optional Keys As String = "Return")
        ' One 60-second limit covers both waits: for the window to appear and for it to go.
        Dim Until = Now.AddSeconds(60)
        Dim Window As String = ""
        Do While Window = "" AndAlso Now < Until
            ' xdotool prints one window id per line, and only the first match is answered.
            Window = Xdotool("search --onlyvisible --name """ & Name & """").Split(ChrW(10)).First()
            If Window = "" Then Threading.Thread.Sleep(200)
        Loop
        Assert.True(Window <> "", "no window " & Name)
        ' The pause lets the window take the keyboard focus, since typed text and keys go to
        ' whichever window has it.
        Threading.Thread.Sleep(300)
        If Entry IsNot Nothing Then Xdotool("type --delay 30 """ & Entry & """")
        Xdotool("key " & Keys)
        ' Waits until that window id is no longer among the visible matches. When time runs out,
        ' the loop simply ends and the caller's next step fails instead.
        Do While Xdotool("search --onlyvisible --name """ & Name & """").Split(ChrW(10)).Contains(Window) AndAlso Now < Until
            Threading.Thread.Sleep(200)
        Loop
    End Sub

    ' Sets the version that the first DetailedSSat row holds; returns the one it held.
    Private Shared Function SetDatabaseVersion(Version As String) As String
        Dim Versions As New nordedor_QualeNorDataSet.DetailedSSatDataTable()
        Dim Adapter As New DetailedSSatTableAdapter()
        Adapter.Fill(Versions)
        ' Assigning to the function name sets the return value while the lines below still run, so
        ' the caller gets the old version after the new one is written.
        SetDatabaseVersion = Versions(0)._dSt_Field1
        Versions(0)._dSt_Field1 = Version
        Adapter.Update(Versions)
    End Function

    ' Starts the program with another version in the database and answers up to the e-mail.
    Private Shared Function StartUpdate(Email As String) As Process
        ' Answers the warning, enters the non-master code, then closes the OK and Yes windows that
        ' come up before the e-mail prompt.
        Dim Program = StartProgram()
        Reply("W A R N I N G")
        Reply("CYBERTYPICON Version", "TESTER")
        ' The anchored patterns match only a window titled exactly OK or Yes, not one whose title
        ' merely contains the word.
        Reply("^OK$")
        Reply("^Yes$")
        Reply("PLEASE ENTER YOUR EMAIL", Email)
        Return Program
    End Function

    <Fact>
    Public Sub NonMasterCodeWritesOneLogRowWithCodeAndVersion()
        ' The count is taken before the start, so the test checks for exactly one added row rather
        ' than a fixed total.
        Dim Before = LogRows().Count
        Dim Program = StartProgram()
        Try
            Reply("W A R N I N G")
            Reply("CYBERTYPICON Version", "TESTER")
            Dim Rows = LogRows()
            Dim Until = Now.AddSeconds(60)
            ' The log row can arrive some time after the code is entered, so the table is re-read
            ' every half second for up to 60 seconds.
            Do While Rows.Count = Before AndAlso Now < Until
                Threading.Thread.Sleep(500)
                Rows = LogRows()
            Loop
            Assert.Equal(Before + 1, Rows.Count)
            ' The newest row is taken to be the last one the fill returns.
            Dim Added = Rows(Rows.Count - 1)
            ' The code typed at start-up is expected in the LOGTime column, and the program's
            ' version in LOGVersion.
            Assert.Equal("TESTER", Added.LOGTime)
            Assert.Equal("1.0.0.0", Added.LOGVersion)
        Finally
            ' Killing the child on any outcome keeps it from holding the display for later tests.
            If Not Program.HasExited Then Program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub NoToTheDataWarningClosesTheProgram()
        Dim Program = StartProgram()
        Try
            ' Tab moves the focus to the second button before Return presses it, which here
            ' answers No.
            Reply("W A R N I N G", Keys:="Tab Return")
            Assert.True(Program.WaitForExit(30000), "the program did not close")
        Finally
            If Not Program.HasExited Then Program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub VersionMismatchWithBadEmailClosesTheProgram()
        ' A version that differs from the program's leads into the update path. The installed
        ' value is kept so that Finally can put it back for the other tests.
        Dim Installed = SetDatabaseVersion("9.9.9.9")
        Dim Before = LogRows().Count
        Dim Program As Process = Nothing
        Try
            Program = StartUpdate("not-an-email")
            ' This closes the message about the bad address. The program must then exit without
            ' having written a log row.
            Reply("^OK$")
            Assert.True(Program.WaitForExit(30000), "the program did not close")
            Assert.Equal(Before, LogRows().Count)
        Finally
            If Program IsNot Nothing AndAlso Not Program.HasExited Then Program.Kill()
            SetDatabaseVersion(Installed)
        End Try
    End Sub

    <Fact>
    Public Sub VersionMismatchWithEmailLogsItShowsTheUpdateAndCloses()
        Dim Installed = SetDatabaseVersion("9.9.9.9")
        Dim Program As Process = Nothing
        Try
            Program = StartUpdate("reader@example.org")
            ' The update window must be dismissed before the program exits.
            Reply("U P D A T E")
            Assert.True(Program.WaitForExit(30000), "the program did not close")
            Dim Rows = LogRows()
            ' The entered address is expected in the LOGPlatform column of the newest row.
            Assert.Equal("reader@example.org", Rows(Rows.Count - 1).LOGPlatform)
        Finally
            If Program IsNot Nothing AndAlso Not Program.HasExited Then Program.Kill()
            SetDatabaseVersion(Installed)
        End Try
    End Sub

    ' The ClientMessage a window manager sends when the user closes a window (WM_DELETE_WINDOW);
    ' Xvfb runs none, so the test sends it itself.
    <StructLayout(LayoutKind.Explicit, Size:=192)>
    Private Structure ClientMessage
        ''' <summary>
        ''' The offsets follow the 64-bit X event layout: five 8-byte fields after Type place the
        ''' window at 32, the message type at 40, the format at 48 and the first data item at 56. A
        ''' size of 192 matches the whole XEvent union that XSendEvent reads.
        ''' </summary>
        <FieldOffset(0)> Public Type As Integer
        <FieldOffset(32)> Public Window As IntPtr
        <FieldOffset(40)> Public MessageType As IntPtr
        <FieldOffset(48)> Public Format As Integer
        <FieldOffset(56)> Public Protocol As IntPtr
    End Structure

    <DllImport("libX11.so.6")> Private Shared Function XOpenDisplay(Name As IntPtr) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XInternAtom(Display As IntPtr, Name As String, OnlyIfExists As Boolean) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XSendEvent(Display As IntPtr, Window As IntPtr, Propagate As Boolean, Mask As IntPtr, ByRef Message As ClientMessage) As Integer
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XCloseDisplay(Display As IntPtr) As Integer
    End Function

    Private Shared Sub CloseWindow(Window As String)
        ' A zero name opens the display given by the DISPLAY variable, the same one that xdotool
        ' and the program use.
        Dim Display = XOpenDisplay(IntPtr.Zero)
        ' xdotool reports window ids as decimal text. Format 32 makes Protocol the first 32-bit
        ' data item, carrying the WM_DELETE_WINDOW atom.
        Dim Message As New ClientMessage With {.Type = 33, .Window = New IntPtr(Long.Parse(Window)), .Format = 32,
                                               .MessageType = XInternAtom(Display, "WM_PROTOCOLS", False), .Protocol = XInternAtom(Display, "WM_DELETE_WINDOW", False)}
        ' With an empty event mask, the event goes only to the client that created the window,
        ' which is the program itself.
        XSendEvent(Display, Message.Window, False, IntPtr.Zero, Message)
        ' Closing the connection flushes the queued event to the server.
        XCloseDisplay(Display)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowEndsTheProcess()
        ' The tests' own main window may be open too: the program's is the one that is new.
        Dim Others = Xdotool("search --onlyvisible --name ""Copyright.*Version""").Split(ChrW(10))
        ' The program is started after Others is taken, so the first new matching window found
        ' later is the program's.
        Dim Program = StartProgram()
        Try
            Reply("W A R N I N G")
            Reply("CYBERTYPICON Version", "MASTER")
            Dim Window As String = Nothing
            Dim Until = Now.AddSeconds(60)
            Do While Window Is Nothing AndAlso Now < Until
                Threading.Thread.Sleep(500)
                ' The empty-string filter skips the blank result that xdotool gives when nothing
                ' matches yet.
                Window = Xdotool("search --onlyvisible --name ""Copyright.*Version""").Split(ChrW(10)).Except(Others).FirstOrDefault(Function(w) w <> "")
            Loop
            Assert.NotNull(Window)
            Threading.Thread.Sleep(3000)
            CloseWindow(Window)
            Assert.True(Program.WaitForExit(30000), "the program did not end")
            ' An exit code of 0 shows that the close request ended the program, not the Kill in
            ' Finally.
            Assert.Equal(0, Program.ExitCode)
        Finally
            If Not Program.HasExited Then Program.Kill()
        End Try
    End Sub

    ' The start fills the tables on a worker thread; the window's bound controls change on its own.
    <Fact>
    Public Sub StartFillsTheTablesWithoutChangingBoundControlsOffTheWindowsThread()
        ' Main starts the tests' window once, with TextChanged handlers that record any bound
        ' control changed off the window's thread. An empty list therefore means none was changed
        ' that way.
        Main()
        ' The lock matches the handlers, which add to the list from whichever thread raised the
        ' change.
        SyncLock ChangedOffItsThread
            Assert.Empty(ChangedOffItsThread)
        End SyncLock
    End Sub

    ' CHECK_PASSWORD on the main window: which buttons each code shows, and what it refuses.
    <Theory>
    <InlineData("ABYAD", True, True, False)>
    <InlineData("TESTER", True, False, False)>
    <InlineData("abc", False, True, True)>
    <InlineData("MASTER", True, True, True)>
    Public Sub AccessCodesShowTheirButtons(Code As String, Accepted As Boolean, CalendarShown As Boolean, TabsShown As Boolean)
        Dim Window = Main()
        ' The loop's dialog watcher uses this queued answer when CHECK_PASSWORD opens its prompt,
        ' entering Code and pressing OK.
        Answer("CYBERTYPICON Version", Sub(f) Enter(f, Code))
        Dim Result = OnUi(Function()
                              ' Both buttons are shown first, so the result reveals what each code
                              ' hides. For example, TESTER hides both, ABYAD hides only the tabs,
                              ' and MASTER hides neither.
                              Window.OPENCLOSEtabs.Visible = True
                              Window.PRINTcalendarBTN.Visible = True
                              ' CHECK_PASSWORD is private, so it is called by reflection on the
                              ' loop thread. Its Boolean result is the first of the three values
                              ' compared.
                              Return {CBool(GetType(HeadForm).GetMethod("CHECK_PASSWORD", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Window, Nothing)),
                                      Window.PRINTcalendarBTN.Visible, Window.OPENCLOSEtabs.Visible}
                          End Function)
        Assert.Equal({Accepted, CalendarShown, TabsShown}, Result)
    End Sub

End Class
