''' <summary>
''' What the trainer does, as a pupil uses it on the shown Form1, then the rules it rests on.
''' </summary>
Public Class TrainerTests

    Private Shared Function Shown(prefix As String, value As String, limit As Integer) As String
        Return If(CInt(value) < limit, prefix & value, value)
    End Function

    <Fact>
    Public Sub Start_OpensTheWindowWithPartenzaAndEmptyNumberBoxes()
        Using p As New Pupil()
            Assert.Equal("DIVISIONI A DUE CIFRE", p.Form.Text)
            Assert.True(p.Box("Button1").Visible)
            Assert.Equal("PARTENZA", p.Box("Button1").Text.Trim())
            Assert.False(p.Box("BtnAvvio").Visible)
            For Each name In {"TXTnumdiv", "TxTDIVISORE", "TxtqUOTO"}
                Assert.Equal("", p.Box(name).Text.Trim())
            Next
        End Using
    End Sub

    ''' <summary>
    ''' sceltaNum draws digits 2..9 and avoids precedente and precedente2: the divisor's digits
    ''' differ, the quotient's units avoid both of them, its tens avoid its units and the divisor's
    ''' tens, its hundreds avoid its tens and units.
    ''' </summary>
    <Fact>
    Public Sub Partenza_DrawsAnExactDivisionWithTheDigitsSceltaNumAllows()
        For draw = 1 To 30
            Using p As New Pupil()
                p.Click("Button1")
                Dim dividend = CInt(p.Box("TXTnumdiv").Text), divisor = CInt(p.Box("TxTDIVISORE").Text)
                Assert.InRange(dividend, 10000, 99999)
                Assert.InRange(divisor, 32, 98)
                Assert.Equal(0, dividend Mod divisor)
                Assert.InRange(dividend \ divisor, 400, 999)
                Dim d = CStr(divisor), q = CStr(dividend \ divisor)
                Assert.DoesNotMatch("[01]", d & q)
                Assert.NotEqual(d(0), d(1))
                Assert.True(q(2) >= "3"c AndAlso Not d.Contains(q(2)), q & " : " & d)
                Assert.True(q(1) <> q(2) AndAlso q(1) <> d(0), q & " : " & d)
                Assert.True(q(0) <> q(1) AndAlso q(0) <> q(2), q)
                Assert.True(p.Box("BtnAvvio").Visible)
                Assert.False(p.Box("Button1").Visible)
            End Using
        Next
    End Sub

    ''' <summary>Over several draws, so that the "0", "--" and "=" prefixes are likely to come up.</summary>
    <Fact>
    Public Sub Avvio_ShowsTheWorkedSolution()
        For draw = 1 To 20
            Using p As New Pupil()
                p.Click("Button1")
                p.Click("BtnAvvio")
                Dim right As Func(Of String, String) = AddressOf p.RightAnswer
                Assert.Equal(" 1° DIVIDENDO parz " & right("1° DIVIDENDO PARZIALE"), p.Box("TextDiv1").Text)
                Assert.Equal(right("1° PRODOTTO"), p.Box("TextNuPr1").Text)
                Assert.Equal(Shown("0", right("1° RESTO"), 10), p.Box("TextNuR1").Text)
                Assert.Equal(Shown("--", right("2° DIVIDENDO PARZIALE"), 100), p.Box("TextNudiv2").Text)
                Assert.Equal(Shown("=", right("2° PRODOTTO"), 100), p.Box("TextNuPr2").Text)
                Assert.Equal(Shown("0", right("2° RESTO"), 10), p.Box("TextNuRe22").Text)
                Assert.Equal(Shown("--", right("3° DIVIDENDO PARZIALE"), 100), p.Box("TextNuDiv3").Text)
                Assert.Equal(Shown("=", right("3° PRODOTTO"), 100), p.Box("TextNuPr3").Text)
                Assert.Equal(right("QUOTO"), p.Box("TxtqUOTO").Text)
                Assert.Equal("0", p.Box("TXTNUMRFINA").Text)
                Assert.True(p.Box("TXTNUMRFINA").Visible)
                Assert.True(p.Box("btnDomande").Visible)
                Assert.False(p.Box("BtnAvvio").Visible)
            End Using
        Next
    End Sub

    ''' <summary>
    ''' "NO" ends demo mode and is itself a wrong answer; "0" before the dividend is wrong too, as
    ''' answers are compared as text, and this second wrong try shows the right answer.
    ''' </summary>
    <Fact>
    Public Sub CliccaQui_AsksTheFifteenQuestionsInOrder()
        Using p As New Pupil()
            p.Click("Button1")
            p.Click("BtnAvvio")
            Dim dividend = p.Box("TXTnumdiv").Text, divisor = p.Box("TxTDIVISORE").Text
            Dim q = CStr(CInt(dividend) \ CInt(divisor)), tries = 0
            p.Answer = Function(prompt)
                           tries += 1
                           Return If(tries = 1, "NO", If(tries = 2, "0" & dividend, p.RightAnswer(prompt)))
                       End Function
            p.Click("btnDomande")
            Dim expected As New List(Of String) From {"numero DIVIDENDO? ", "RIPROVA", "numero DIVIDENDO? ", "RIPROVA"}
            For Each question In {"numero DIVIDENDO? ", "numero DIVISORE? ", "numero QUOTO? ",
                    "numero 1° DIVIDENDO PARZIALE? ", "numero 2° DIVIDENDO PARZIALE? ", "numero 3° DIVIDENDO PARZIALE? ",
                    "numero 1° PRODOTTO PARZIALE? ", "RISULTATO DI " & divisor & " X " & q(0) & "? ",
                    "numero 2° PRODOTTO PARZIALE? ", "RISULTATO DI " & divisor & " X " & q(1) & "? ",
                    "numero 3° PRODOTTO PARZIALE? ", "RISULTATO DI " & divisor & " X " & q(2) & "? ",
                    "numero 1° RESTO PARZIALE? ", "numero 2° RESTO PARZIALE? ", "numero   RESTO FINALE? "}
                expected.AddRange({question, "GIUSTO"})
            Next
            Assert.Equal(expected, p.Seen)
            Assert.Equal("errori 2", p.Box("lblErr").Text)
            Assert.Equal(" GIUSTO è : " & dividend & " HAI SCRITTO: 0" & dividend, p.Box("lblAiuto2").Text)
            Assert.True(p.Box("btnEsegua").Visible)
            Assert.False(p.Box("LblDomanda").Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Demo mode is on at start, so any answer moves on unchecked; "no" turns it off and "prova"
    ''' on again, in lower case too. Cancel gives an empty answer, counted as wrong.
    ''' </summary>
    <Fact>
    Public Sub DemoMode_LetsAnyAnswerPassUntilNoAndAgainAfterProva()
        Using p As New Pupil()
            p.Click("Button1")
            p.Click("BtnAvvio")
            Dim replies As New Queue(Of String)({"x", "no", Nothing, "right", "prova"})
            p.Answer = Function(prompt)
                           Dim reply = If(replies.Count > 0, replies.Dequeue(), "x")
                           Return If(reply = "right", p.RightAnswer(prompt), reply)
                       End Function
            p.Click("btnDomande")
            Assert.Equal({"numero DIVIDENDO? ", "numero DIVISORE? ", "RIPROVA", "numero DIVISORE? ", "RIPROVA",
                          "numero DIVISORE? ", "GIUSTO", "numero QUOTO? ", "numero 1° DIVIDENDO PARZIALE? "}, p.Seen.Take(9))
            Assert.Equal(20, p.Seen.Count)
            Assert.Equal("errori 2", p.Box("lblErr").Text)
            Assert.EndsWith("HAI SCRITTO: ", p.Box("lblAiuto2").Text)
        End Using
    End Sub

    ''' <summary>
    ''' Each guided division, with demo mode off, clears the board, draws new numbers and asks every
    ''' step before it is written. At MULTIPLI "S" asks the digit at once, "N" first shows the table, and other text
    ''' asks again.
    ''' </summary>
    <Fact>
    Public Sub EseguoUnaDivisione_GuidesDivisionsStepByStep()
        Using p As New Pupil()
            p.Click("Button1")
            p.Click("BtnAvvio")
            p.Answer = Function(prompt) If(p.Seen.Count = 1, "NO", p.RightAnswer(prompt))
            p.Click("btnDomande")
            Dim round = p.Seen.Count
            Dim written = {"TextNuPr1", "TextNuR1", "TextNuPr2", "TextNuRe22", "TextNuPr3", "TXTNUMRFINA"}
            Dim knows As Queue(Of String) = Nothing, steps = 0, tables As New List(Of String)
            p.Answer = Function(prompt)
                           If prompt.StartsWith("numero 1° DIVIDENDO") Then Assert.Equal("", p.Box("TxtqUOTO").Text & p.Box("TextDiv1").Text)
                           If prompt.StartsWith("risultato di") Then
                               Assert.False(p.Box(written(steps)).Visible, written(steps))
                               steps += 1
                           End If
                           If prompt.StartsWith("CONOSCI") Then Return knows.Dequeue()
                           If prompt.EndsWith(" = ?") Then tables.Add(String.Join(" ", From n In Enumerable.Range(2, 8) Where p.Box("LBT" & n).Visible Select p.Box("LBT" & n).Text))
                           Return p.RightAnswer(prompt)
                       End Function
            For division = 1 To 2
                knows = New Queue(Of String)({"S", "N", "x", "S"})
                steps = 0
                tables.Clear()
                p.Click("btnEsegua")
                Dim dividend = CInt(p.Box("TXTnumdiv").Text), divisor = CInt(p.Box("TxTDIVISORE").Text)
                Assert.Equal("DIVISIONE N° " & division, p.Box("LblDivisione").Text)
                Assert.Equal(0, dividend Mod divisor)
                Assert.Equal(CStr(dividend \ divisor), p.Box("TxtqUOTO").Text)
                Assert.Equal("0", p.Box("TXTNUMRFINA").Text)
                Assert.All(written, Sub(name) Assert.True(p.Box(name).Visible, name))
                Assert.Empty(knows)
                Assert.Equal({"", String.Join(" ", From n In Enumerable.Range(2, 8) Select divisor & " X " & n & " = " & divisor * n), ""}, tables)
            Next
            Assert.DoesNotContain("RIPROVA", p.Seen.Skip(round))
            Assert.Contains("GIUSTO", p.Seen.Skip(round))
        End Using
    End Sub

    ''' <summary>
    ''' After the question round the personal search can be chosen: at MULTIPLI it asks for a
    ''' multiplier, again while it is not a number, shows the divisor, it and their product, then
    ''' asks for the quotient digit.
    ''' </summary>
    <Fact>
    Public Sub RicercaPersonale_LetsThePupilTryAMultiplier()
        Using p As New Pupil()
            p.Click("Button1")
            p.Click("BtnAvvio")
            p.Click("btnDomande")
            p.Click("btnPERSONALE")
            Assert.False(p.Box("btnPERSONALE").Visible)
            Dim tried As New List(Of String)
            p.Answer = Function(prompt)
                           If prompt.StartsWith("CONOSCI") Then Return "N"
                           If prompt.StartsWith("VUOI MOLTIPLICARE") Then Return If(p.Seen(p.Seen.Count - 2).StartsWith("VUOI"), "7", "x")
                           If prompt.StartsWith("Risultato di") Then tried.Add(String.Join(" ", From name In {"TextBox3", "TextBox4", "TextBox7"} Where p.Box(name).Visible Select p.Box(name).Text))
                           Return p.RightAnswer(prompt)
                       End Function
            p.Click("btnEsegua")
            Dim dividend = CInt(p.Box("TXTnumdiv").Text), divisor = CInt(p.Box("TxTDIVISORE").Text)
            Assert.Equal(Enumerable.Repeat(divisor & " 7 " & divisor * 7, 3), tried)
            Assert.Equal(CStr(dividend \ divisor), p.Box("TxtqUOTO").Text)
            Assert.Equal("0", p.Box("TXTNUMRFINA").Text)
            Assert.False(p.Box("TextBox7").Visible)
        End Using
    End Sub
End Class
