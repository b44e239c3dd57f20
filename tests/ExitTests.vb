''' <summary>
''' The built program as it is started, under mono on the test's display, used through xdotool.
''' </summary>
Public Class ExitTests

    Private Shared Function Xdotool(arguments As String) As String()
        Using tool = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim found = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return If(tool.ExitCode = 0, found.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries), {})
        End Using
    End Function

    ''' <summary>
    ''' Presses OK on each new dialog, which demo mode lets pass, until a window named name is shown.
    ''' </summary>
    Private Shared Sub Reach(name As String, program As Process, pressed As HashSet(Of String))
        Dim clock = Stopwatch.StartNew()
        Do
            Assert.False(program.HasExited OrElse clock.Elapsed.TotalSeconds > 60, "did not reach " & name)
            Dim ok = Xdotool("search --onlyvisible --name ""^OK$""").Except(pressed).FirstOrDefault()
            Threading.Thread.Sleep(100)
            If Xdotool("search --onlyvisible --name ""^" & name & """").Any() Then Exit Sub
            If ok IsNot Nothing Then
                pressed.Add(ok)
                Xdotool("mousemove --window " & ok & " 5 5 click 1")
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Clicks the buttons in turn, then types each answer at its prompt: the last one, a "c",
    ''' ends the program at once, whichever prompt it is typed at.
    ''' </summary>
    <Theory>
    <InlineData("Clicca qui", "numero DIVIDENDO=c")>
    <InlineData("Clicca qui|ESEGUO", "CONOSCI=c")>
    <InlineData("Clicca qui|Voglio fare|ESEGUO", "CONOSCI=n|VUOI MOLTIPLICARE=c")>
    Public Sub TypingCAtAPromptEndsTheProgram(buttons As String, answers As String)
        Dim exe = GetType(WindowsApplication1.Form1).Assembly.Location, pressed As New HashSet(Of String)
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Try
                For Each button In ("PARTENZA|avvio|" & buttons).Split("|"c)
                    Reach(button, program, pressed)
                    Xdotool("search --onlyvisible --name ""^" & button & """ mousemove --window %1 5 5 click 1")
                Next
                For Each answer In answers.Split("|"c)
                    Reach(answer.Split("="c)(0), program, pressed)
                    Xdotool("search --onlyvisible --name ""^Scrivi"" windowfocus %1 sleep 0.2 type " & answer.Split("="c)(1))
                    Xdotool("key Return")
                Next
                Assert.True(program.WaitForExit(10000), "the program is still running")
                ' Mono reports a fault in an event handler, and ends; it may also report one of its own
                ' while it finalizes forms on the way out. Only the first runs through the program's code.
                Assert.DoesNotContain("at WindowsApplication1.", program.StandardOutput.ReadToEnd() & program.StandardError.ReadToEnd())
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
