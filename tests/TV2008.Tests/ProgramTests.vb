Imports System.IO
Imports System.Text

''' <summary>The real TV2008.exe, started by start.sh and clicked with xdotool on the X display.</summary>
Public Class ProgramTests
    Private Shared ReadOnly Root As String = FindRoot(AppDomain.CurrentDomain.BaseDirectory)

    Private Shared Function FindRoot(folder As String) As String
        Return If(File.Exists(Path.Combine(folder, "start.sh")), folder, FindRoot(Path.GetDirectoryName(folder.TrimEnd("/"c))))
    End Function

    Private Shared Function Run(program As String, arguments As String) As String
        Dim info As New ProcessStartInfo(program, arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Encoding.UTF8}
        Using started = Process.Start(info)
            Dim output = started.StandardOutput.ReadToEnd()
            started.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>Starts the program and returns it once its menu bar is shown.</summary>
    Private Shared Function Start(ByRef menu As String) As Process
        Dim program = Process.Start(New ProcessStartInfo("bash", "start.sh") With {.WorkingDirectory = Root, .UseShellExecute = False})
        menu = Run("timeout", "30 xdotool search --sync --onlyvisible --name ^MenuStrip1$").Trim()
        Return program
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Dim menu As String = Nothing
        Using program = Start(menu)
            Try
                Dim windows = Run("xdotool", "search --onlyvisible --name . getwindowname %@").Split(ChrW(10))
                For Each shown In {"독도TV 2008 Version 0.1 Beta", "현재 채널 : 채널을 선택하세요!", "TV", "라디오", "음악방송", "MenuStrip1"}
                    Assert.Contains(shown, windows)
                Next
            Finally
                program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheProcess()
        Dim menu As String = Nothing
        Using program = Start(menu)
            Try
                Run("xdotool", $"mousemove --window {menu} 20 10 click 1 sleep 1 mousemove --window {menu} 60 41 click 1")
                Assert.True(program.WaitForExit(10000))
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
