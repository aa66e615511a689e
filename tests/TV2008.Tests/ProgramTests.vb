''' <summary>The real TV2008.exe, started by start.sh and clicked with xdotool on the X display.</summary>
Public Class ProgramTests
    Private Shared ReadOnly Root As String = FindRoot(AppDomain.CurrentDomain.BaseDirectory)

    Private Shared Function FindRoot(folder As String) As String
        ' The trailing slash is trimmed because GetDirectoryName("/a/b/") gives "/a/b", the same
        ' folder, while "/a/b" gives "/a".
        Return If(File.Exists(Path.Combine(folder, "start.sh")), folder, FindRoot(Path.GetDirectoryName(folder.TrimEnd("/"c))))
    End Function

    Private Shared Function Run(program As String, arguments As String) As String
        Dim info As New ProcessStartInfo(program, arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Encoding.UTF8}
        Using started = Process.Start(info)
            ' All output is read before WaitForExit, so a child that fills the pipe cannot stall
            ' while waiting to be read.
            Dim output = started.StandardOutput.ReadToEnd()
            started.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>Starts the program, hands it and its menu bar's window to the test once that is shown, then ends it.</summary>
    Private Shared Sub WithStartedProgram(test As Action(Of Process, String))
        ' Standard output is redirected so the homepage test can read what the program prints.
        Dim info As New ProcessStartInfo("bash", "start.sh") With {.WorkingDirectory = Root, .UseShellExecute = False, .RedirectStandardOutput = True}
        Using program = Process.Start(info)
            Try
                ' With --sync, xdotool waits until a visible window named exactly MenuStrip1
                ' exists, and timeout ends the wait after 30 seconds; the printed window id is
                ' trimmed of its newline.
                test(program, Run("timeout", "30 xdotool search --sync --onlyvisible --name ^MenuStrip1$").Trim())
            Finally
                ' The exit test may already have ended the process, so Kill runs only on one still
                ' running.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindow()
        WithStartedProgram(
            Sub(program, menu)
                ' Every visible window's name is listed, one per line; the labels and group boxes
                ' are expected among them as windows of their own.
                Dim windows = Run("xdotool", "search --onlyvisible --name . getwindowname %@").Split(ChrW(10))
                For Each shown In {"독도TV 2008 Version 0.1 Beta", "현재 채널 : 채널을 선택하세요!", "TV", "라디오", "음악방송", "MenuStrip1"}
                    Assert.Contains(shown, windows)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProcess()
        WithStartedProgram(
            Sub(program, menu)
                ' Coordinates are relative to the menu bar window: x 20 opens the first menu, and
                ' after a second's wait y 41 clicks an item in it.
                Run("xdotool", $"mousemove --window {menu} 20 10 click 1 sleep 1 mousemove --window {menu} 60 41 click 1")
                Assert.True(program.WaitForExit(10000))
            End Sub)
    End Sub

    <Fact>
    Public Sub HomepageHandsItsAddressToTheStandInBrowserAndTheProgramGoesOn()
        WithStartedProgram(
            Sub(program, menu)
                Run("xdotool", $"mousemove --window {menu} 75 10 click 1 sleep 1 mousemove --window {menu} 100 63 click 1")
                ' The address handed to the browser is expected as the next line on the program's
                ' standard output, within 10 seconds.
                Dim printed = program.StandardOutput.ReadLineAsync()
                Assert.True(printed.Wait(10000))
                Assert.Equal("http://homepage.example", printed.Result)
                ' Opening the homepage must leave the program running.
                Assert.False(program.HasExited)
            End Sub)
    End Sub
End Class
