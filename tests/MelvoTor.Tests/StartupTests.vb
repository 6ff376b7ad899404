Imports System.Diagnostics
Imports MelvoTor
Imports MelvoTor.nordedor_QualeNorDataSetTableAdapters

' The start-up paths, run on the built program in a child process and answered through the
' display with xdotool, since a start that ends closes the whole process.
Public Class StartupTests

    Private Shared Function StartProgram() As Process
        Dim Exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MelvoTor.exe")
        Dim Info As New ProcessStartInfo("mono", """" & Exe & """") With {.UseShellExecute = False}
        Return Process.Start(Info)
    End Function

    Private Shared Function Xdotool(Arguments As String) As String
        Dim Info As New ProcessStartInfo("xdotool", Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using Run = Process.Start(Info)
            Dim Output = Run.StandardOutput.ReadToEnd()
            Run.WaitForExit()
            Return Output.Trim()
        End Using
    End Function

    ' Waits for the window named Name (a pattern), types Entry there if given, presses Return,
    ' and waits until that window is gone.
    Private Shared Sub Reply(Name As String, Optional Entry As String = Nothing)
        Dim Until = Now.AddSeconds(60)
        Dim Window As String = ""
        Do While Window = "" AndAlso Now < Until
            Window = Xdotool("search --onlyvisible --name """ & Name & """").Split(ChrW(10)).First()
            If Window = "" Then Threading.Thread.Sleep(200)
        Loop
        Assert.True(Window <> "", "no window " & Name)
        Threading.Thread.Sleep(300)
        If Entry IsNot Nothing Then Xdotool("type --delay 30 """ & Entry & """")
        Xdotool("key Return")
        Do While Xdotool("search --onlyvisible --name """ & Name & """").Split(ChrW(10)).Contains(Window) AndAlso Now < Until
            Threading.Thread.Sleep(200)
        Loop
    End Sub

    <Fact>
    Public Sub NonMasterCodeWritesOneLogRowWithCodeAndVersion()
        Dim Before = LogRows().Count
        Dim Program = StartProgram()
        Try
            Reply("W A R N I N G")
            Reply("CYBERTYPICON Version", "TESTER")
            Assert.True(Xdotool("search --sync --onlyvisible --name ""Copyright.*Version""") <> "", "no main window")
            Dim Rows = LogRows()
            Assert.Equal(Before + 1, Rows.Count)
            Dim Added = Rows(Rows.Count - 1)
            Assert.Equal("TESTER", Added.LOGTime)
            Assert.Equal("1.0.0.0", Added.LOGVersion)
        Finally
            If Not Program.HasExited Then Program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub VersionMismatchWithBadEmailClosesTheProgram()
        Dim Versions As New nordedor_QualeNorDataSet.DetailedSSatDataTable()
        Dim Adapter As New DetailedSSatTableAdapter()
        Adapter.Fill(Versions)
        Dim Installed = Versions(0)._dSt_Field1
        Versions(0)._dSt_Field1 = "9.9.9.9"
        Adapter.Update(Versions)
        Dim Before = LogRows().Count
        Dim Program = StartProgram()
        Try
            Reply("W A R N I N G")
            Reply("CYBERTYPICON Version", "TESTER")
            Reply("^OK$")
            Reply("^Yes$")
            Reply("PLEASE ENTER YOUR EMAIL", "not-an-email")
            Reply("^OK$")
            Assert.True(Program.WaitForExit(30000), "the program did not close")
            Assert.Equal(Before, LogRows().Count)
        Finally
            If Not Program.HasExited Then Program.Kill()
            Versions(0)._dSt_Field1 = Installed
            Adapter.Update(Versions)
        End Try
    End Sub

End Class
