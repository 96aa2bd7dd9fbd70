''' <summary>
''' Launches the built program under mono with an Italian locale and captures its error output. It
''' polls every 100 ms for up to 80 ticks, about 8 seconds, and passes only if the process is still
''' running then. The process is killed afterwards, and any captured error output goes into the
''' failure message.
''' </summary>
Public Class StartTest

    <Fact>
    Public Sub TheExeOpensFormMainAndKeepsRunning()
        Dim info As New ProcessStartInfo("mono", """" & New Uri(GetType(WindowsApplication1.FormMain).Assembly.CodeBase).LocalPath & """")
        info.UseShellExecute = False
        info.RedirectStandardError = True
        info.EnvironmentVariables("LANG") = "it_IT.UTF-8"
        Dim errors As New Text.StringBuilder
        Using program As Process = Process.Start(info)
            AddHandler program.ErrorDataReceived, Sub(sender, e) errors.AppendLine(e.Data)
            program.BeginErrorReadLine()
            For tick As Integer = 1 To 80
                If program.HasExited Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Dim running As Boolean = Not program.HasExited
            If running Then program.Kill()
            Assert.True(running, "the program ended: " & errors.ToString())
        End Using
    End Sub

End Class
