' The built LetsChat.exe run as its own process under mono, driven with xdotool like a user.
Public Class ProgramTests

    Private Shared Function StartProgram() As Process
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LetsChat.exe")
        Return Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
    End Function

    ' Each form and control is an X window named by its text; a control is listed after its form.
    Private Shared Function FindWindow(name As String) As String
        For attempt = 1 To 100
            Dim search = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name ""^" & name & "$""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim windows = search.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
            search.WaitForExit()
            If windows.Length > 0 Then Return windows.Last()
            Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    Private Shared Sub Click(name As String)
        Process.Start("xdotool", "mousemove --window " & FindWindow(name) & " 20 10 click 1").WaitForExit()
    End Sub

    <Fact>
    Public Sub TheProgramOpensItsStartScreen()
        Using program = StartProgram()
            Try
                Assert.NotNull(FindWindow("Let's Chat!"))
                Thread.Sleep(2000)
                Assert.False(program.HasExited)
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Using program = StartProgram()
            Click("Let's Chat!")
            Click("Exit")
            Dim ended = program.WaitForExit(10000)
            If Not ended Then program.Kill()
            Assert.True(ended)
        End Using
    End Sub
End Class
