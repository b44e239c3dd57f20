''' <summary>
''' The built program as it is started, under mono on the test's display, used through xdotool.
''' </summary>
Public Class ExitTests

    Private Shared Sub Xdotool(arguments As String)
        Using tool = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False})
            Try
                Assert.True(tool.WaitForExit(20000), "no answer to xdotool " & arguments)
                Assert.Equal(0, tool.ExitCode)
            Finally
                If Not tool.HasExited Then tool.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TypingCAtAPromptEndsTheProgram()
        Dim exe = GetType(WindowsApplication1.Form1).Assembly.Location
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                For Each button In {"PARTENZA", "avvio", "Clicca qui"}
                    Xdotool("search --sync --onlyvisible --name ""^" & button & """ mousemove --window %1 5 5 click 1")
                Next
                Xdotool("search --sync --onlyvisible --name ""^per chiudere scrivi C$"" sleep 0.5 type c")
                Xdotool("key Return")
                Assert.True(program.WaitForExit(10000), "the program is still running")
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
