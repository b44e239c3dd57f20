<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the pupil at a shown Form1. A Windows Forms timer on the test's thread finds each open
''' InputBox and answers it with what Answer returns for its prompt (Nothing presses Cancel), and
''' closes each MessageBox. Prompts and messages are logged in Seen, in order.
''' </summary>
Friend NotInheritable Class Pupil
    Implements IDisposable

    Public ReadOnly Form As New WindowsApplication1.Form1()
    Public ReadOnly Seen As New List(Of String)
    Public Answer As Func(Of String, String) = AddressOf RightAnswer
    Private ReadOnly ticker As New Timer With {.Interval = 10}
    Private failure As Exception
    Private ReadOnly dialogs As New HashSet(Of Form)

    Public Sub New()
        Form.Show()
        AddHandler ticker.Tick, AddressOf Tick
        ticker.Start()
    End Sub

    Public Function Box(name As String) As Control
        Return Form.Controls(name)
    End Function

    ''' <summary>
    ''' Clicks a button as the pupil would: only one that is shown. A failure met at a dialog is
    ''' thrown here, once the click's dialogs have been closed with answers that end them.
    ''' </summary>
    Public Sub Click(name As String)
        Assert.True(Box(name).Visible, name & " is not shown")
        DirectCast(Box(name), Button).PerformClick()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        For Each dialog In Application.OpenForms.OfType(Of Form)().Where(Function(f) f IsNot Form AndAlso f.Visible).ToList()
            dialogs.Add(dialog)
            Dim input = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
            If input Is Nothing Then
                Seen.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                dialog.Close()
                Continue For
            End If
            Dim prompt = dialog.Controls.OfType(Of Label)().First().Text, reply As String = Nothing
            Seen.Add(prompt)
            Try
                If failure Is Nothing AndAlso Seen.Count > 300 Then Throw New InvalidOperationException("stuck at " & prompt)
                If failure Is Nothing Then reply = Answer(prompt)
            Catch ex As Exception
                failure = ex
            End Try
            ' After a failure every loop is let out: "S" at MULTIPLI, a multiplier, else demo mode on.
            If failure IsNot Nothing Then reply = If(input.Text.EndsWith("S oppure N"), "S", If(prompt.StartsWith("VUOI"), "2", "PROVA"))
            If reply Is Nothing Then
                dialog.CancelButton.PerformClick()
            Else
                input.Text = reply
                dialog.AcceptButton.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' The right answer to any of Form1's questions, worked out by long division of the dividend
    ''' and divisor on the board. "CONOSCI …" is answered "S".
    ''' </summary>
    Public Function RightAnswer(prompt As String) As String
        Dim dividend = CInt(Box("TXTnumdiv").Text), divisor = CInt(Box("TxTDIVISORE").Text)
        Dim quotient = dividend \ divisor
        Dim partials(2), products(2), rests(2) As Integer
        For i = 0 To 2
            partials(i) = If(i = 0, dividend \ 100, rests(i - 1) * 10 + CInt(CStr(dividend)(2 + i).ToString()))
            products(i) = divisor * CInt(CStr(quotient)(i).ToString())
            rests(i) = partials(i) - products(i)
        Next
        Dim text = prompt.ToUpper(), i3 = If(text.Contains("1°"), 0, If(text.Contains("2°"), 1, 2))
        Dim m = Regex.Match(text, "(\d+) ([X:-]) (\d+)")
        If text.Contains("CONOSCI") Then Return "S"
        If m.Success Then
            Dim a = CInt(m.Groups(1).Value), b = CInt(m.Groups(3).Value)
            Return CStr(If(m.Groups(2).Value = "X", a * b, If(m.Groups(2).Value = "-", a - b, a \ b)))
        End If
        If text.StartsWith("ABBASSO") Then Return CStr(dividend)(If(Box("Textdiv3").Visible, 4, 3))
        If text.Contains("DIVIDENDO PARZIALE") Then Return CStr(partials(i3))
        If text.Contains("PRODOTTO") Then Return CStr(products(i3))
        If text.Contains("RESTO") Then Return CStr(rests(i3))
        If text.Contains("DIVIDENDO") Then Return CStr(dividend)
        If text.Contains("DIVISORE") Then Return CStr(divisor)
        If text.Contains("QUOTO") Then Return CStr(quotient)
        Throw New InvalidOperationException("unknown question " & prompt)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
        ' Disposed here, while Form1 lives: mono's finalizer of a dialog would reach Form1's disposed fonts.
        For Each dialog In dialogs
            dialog.Dispose()
        Next
        Form.Dispose()
        ' Lets mono take the window off the display, where the ExitTests look for the program's.
        Application.DoEvents()
    End Sub
End Class
