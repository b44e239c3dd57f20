''' <summary>
''' Runs a long-division drill with a two-digit divisor and a five-digit dividend that is built as
''' an exact multiple of the divisor, so the final remainder always comes out zero. Digits come from
''' sceltaNum, and the setup routines steer it through the shared fields precedente and precedente2.
''' The derived partial dividends, products and remainders are stored in form fields that the later
''' display, quiz and guided steps read. Button1 builds an exercise, BtnAvvio shows the full worked
''' solution, btnDomande quizzes each value, and btnEsegua draws a fresh exercise and walks through
''' it step by step. Every question goes through CONTROLLO, which reads DOMANDA and Risposta, so
''' each caller sets both just before calling it.
''' </summary>
Public Class Form1
    Dim cifra As Integer
    Dim cifraCentinaiaMolt As Integer
    Dim cifraDecinaMolt As Integer
    ''' <summary>
    ''' Counts guided exercises started with btnEsegua; the count is shown in LblDivisione.
    ''' </summary>
    Dim divisione As Integer
    Dim CifraDIVISORE As Integer
    Dim cifraUnitaMolt As Integer
    ''' <summary>
    ''' The quotient digit expected by the current MULTIPLI or personale call, set by procedura
    ''' together with DividendoLocale.
    ''' </summary>
    Dim cifraquot As Integer
    Dim sceltapersonale As Integer
    Dim DividendoLocale As Integer
    ''' <summary>
    ''' DOMANDA is the prompt and Risposta the expected answer that CONTROLLO reads; Risposta is a
    ''' String, so each Integer answer is stored as its decimal text and compared as text.
    ''' </summary>
    Dim DOMANDA, Risposta As String
    ''' <summary>
    ''' ERRORE counts wrong answers over the whole run; ERRORELOCALE counts wrong tries since the
    ''' last correct answer.
    ''' </summary>
    Dim ERRORE As Integer

    Dim TUARISPOSTA As String
    Dim ERRORELOCALE As Integer
    ''' <summary>
    ''' The tens and units digits of the dividend, kept as one-character strings taken from
    ''' DIVIDENDOpAROLA; they are brought down into the second and third partial dividends.
    ''' </summary>
    Dim UnitaDividendoPar, decinaDividendoPar, CentinaiaDividendoPar, MigliaiaDividendoPar, DaMigliaDividendoPar As String
    ''' <summary>
    ''' PROVA is 1 while demo mode is on; in that mode CONTROLLO shows the answer and accepts the
    ''' reply without checking it.
    ''' </summary>
    Dim PROVA, lavoro As Integer


    Dim QUOTO, RESTO, DIVIDENDO, DIVISORE As Integer
    Dim DIVIDENDOpAROLA As String
    ''' <summary>
    ''' The three steps of the division, where each partial dividend minus the divisor times one
    ''' quotient digit gives a remainder. With divisor 47 and quotient 635 (dividend 29845):
    ''' 298-282=16, 164-141=23, 235-235=0.
    ''' </summary>
    Dim primoResto, secondoResto, terzoResto As Integer
    Dim primoDivPar, secondoDivPar, terzoDivPar As Integer
    Dim primoProdPa, secondoProdPa, terzoProdPa As Integer

    ''' <summary>
    ''' Values that sceltaNum must not return; callers set them before each draw so that
    ''' neighbouring digits differ.
    ''' </summary>
    Dim precedente, precedente2, precedente3 As Integer
    Dim NumeroEstratto As Integer
    Dim DecinaDivisore, UnitaDivisore As Integer
    Dim UnitaDividendo, DecinaDividendo, CentinaiaDividendo, MigliaiaDividendo As Integer
    Dim CentinaiaQuoto, UnitaQuoto, DecinaQuoto As Integer

    ''' <summary>
    ''' Draws a red diagonal from the top-left corner to point (200,200) on each repaint of the
    ''' picture box.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

        e.Graphics.DrawLine(Pens.Red, 0, 0, 200, 200)
    End Sub


    ''' <summary>
    ''' Builds the first exercise and fills the same shared fields as sceltadeinumeri, but it leaves
    ''' BtnAvvio visible so that the full solution can be shown next.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Randomize()
        ''    DIVISORE

RIDIDIVIDENDO:

        sceltaNum()
        UnitaDivisore = NumeroEstratto

        precedente = UnitaDivisore

        sceltaNum()
        DecinaDivisore = NumeroEstratto

        ' A tens digit below 3 restarts the draw from the units digit, so the divisor lies between
        ' 32 and 98 and has two different digits.
        If DecinaDivisore < 3 Then
            GoTo RIDIDIVIDENDO

        End If


        DIVISORE = DecinaDivisore * 10 + UnitaDivisore
        TxTDIVISORE.Text = DIVISORE


        ''    QUOTO
        precedente = UnitaDivisore
        ' The quotient's units digit must differ from both divisor digits and be at least 3.
        precedente2 = DecinaDivisore
RIUNITAQUOTO:
        sceltaNum()
        If NumeroEstratto < 3 Then

            GoTo RIUNITAQUOTO
        End If
        UnitaQuoto = NumeroEstratto
        precedente = UnitaQuoto

        ' The quotient's tens digit must differ from the quotient's units digit and from the
        ' divisor's tens digit.
        sceltaNum()

        DecinaQuoto = NumeroEstratto
        precedente = DecinaQuoto
        precedente2 = UnitaQuoto
' The hundreds digit must differ from the other two quotient digits and be at least 4.
RIDCENTINAIAQUOTO:
        sceltaNum()
        CentinaiaQuoto = NumeroEstratto
        If CentinaiaQuoto < 4 Then

            GoTo RIDCENTINAIAQUOTO
        End If

        ' For example, digits 6, 3 and 5 give 635, and with divisor 47 the dividend is 29845;
        ' because the dividend is the quotient times the divisor, the last remainder is 0.
        QUOTO = CentinaiaQuoto * 100 + DecinaQuoto * 10 + UnitaQuoto
        DIVIDENDO = QUOTO * DIVISORE

        If DIVIDENDO < 10000 Then
            GoTo RIDIDIVIDENDO
        End If

        TXTnumdiv.Text = DIVIDENDO


        ' The dividend has five digits here (at least 400 x 32 and below 100000), so index 3 holds
        ' its tens digit and index 4 its units digit: 29845 gives "4" and "5".
        DIVIDENDOpAROLA = DIVIDENDO.ToString

        decinaDividendoPar = DIVIDENDOpAROLA.Substring(3, 1)

        messaggio.Text = (decinaDividendoPar)


        UnitaDividendoPar = DIVIDENDOpAROLA.Substring(4, 1)

        BtnAvvio.Visible = True

        ' Nothing in this file shows Button1 again; later exercises come from btnEsegua.
        Button1.Visible = False
    End Sub


    Public Sub sceltaNum()
        ' Static keeps one Random across all calls, so successive draws continue a single
        ' sequence.
        Static r As New Random
        Randomize()

RIPROVA:
        ' Next(2, 10) yields 2 to 9, and the draw repeats while it equals precedente or
        ' precedente2. With at most two values excluded, at least six remain, so the loop ends.
        NumeroEstratto = r.Next(2, 10)
        If NumeroEstratto = precedente Then
            GoTo RIPROVA
        End If
        If NumeroEstratto = precedente2 Then
            GoTo RIPROVA
        End If



    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Shows the complete worked division at once from the stored exercise, filling each step's
    ''' boxes in order, then offers the quiz through btnDomande.
    ''' </summary>
    Private Sub BtnAvvio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAvvio.Click
        If lavoro = 1 Then
            btnEsegua.Visible = True


        End If
        TextDiv1.Visible = True
        ' Integer division drops the last two digits (29845 \ 100 = 298). Since the dividend is an
        ' exact multiple, 298 - 47*6 leaves 16, which is below the divisor.
        primoDivPar = DIVIDENDO \ 100
        TextDiv1.Text = " 1° DIVIDENDO parz " & primoDivPar
        TextNuPr1.Visible = True
        primoProdPa = DIVISORE * CentinaiaQuoto
        TextNuPr1.Text = primoProdPa
        TextProd1.Visible = True
        Textrest1.Visible = True
        primoResto = primoDivPar - primoProdPa
        TextNuR1.Visible = True
        TextNuR1.Text = primoResto
        ' A remainder under 10 gets a leading zero, so 7 shows as "07".
        If primoResto < 10 Then
            TextNuR1.Text = "0" & primoResto
        End If
        TxtqUOTO.Text = CentinaiaQuoto & DecinaQuoto

        Textdiv2.Visible = True
        ' Adding an Integer and a String converts the string to a number, so the digit is appended
        ' arithmetically: 16 * 10 + "4" = 164.
        secondoDivPar = primoResto * 10 + decinaDividendoPar
        TextNudiv2.Visible = True
        TextNudiv2.Text = secondoDivPar

        ' A two-digit partial dividend gets a "--" prefix here, and a two-digit product gets "="
        ' below, where a hundreds digit would stand.
        If secondoDivPar < 100 Then
            TextNudiv2.Text = "--" & secondoDivPar
        End If
        TextNuPr2.Visible = True

        secondoProdPa = DIVISORE * DecinaQuoto
        TextNuPr2.Text = secondoProdPa

        If secondoProdPa < 100 Then
            TextNuPr2.Text = "=" & secondoProdPa
        End If
        TextProd2.Visible = True
        TextRest2.Visible = True


        secondoResto = secondoDivPar - secondoProdPa

        TextNuRe22.Visible = True
        TextNuRe22.Text = secondoResto
        If secondoResto < 10 Then
            TextNuRe22.Text = "0" & secondoResto

        End If
        TxtqUOTO.Text = CentinaiaQuoto & DecinaQuoto & UnitaQuoto

        Textdiv3.Visible = True
        ' The same conversion as in the second step: 23 * 10 + "5" = 235.
        terzoDivPar = secondoResto * 10 + UnitaDividendoPar

        TextNuDiv3.Visible = True
        TextNuDiv3.Text = terzoDivPar
        If terzoDivPar < 100 Then
            TextNuDiv3.Text = "--" & terzoDivPar
        End If
        TextNuPr3.Visible = True

        terzoProdPa = DIVISORE * UnitaQuoto
        TextNuPr3.Text = terzoProdPa

        If terzoProdPa < 100 Then
            TextNuPr3.Text = "=" & terzoProdPa
        End If
        TextProd3.Visible = True

        ' This is 0 for every exercise made by the setup routines, because the dividend is
        ' quotient times divisor.
        terzoResto = terzoDivPar - terzoProdPa

        REST3BIS.Visible = True
        TXTNUMRFINA.Visible = True
        TXTNUMRFINA.Text = terzoResto

        BtnAvvio.Visible = False
        btnDomande.Visible = True


    End Sub
    ''' <summary>
    ''' Asks DOMANDA in an input box until the typed text equals Risposta, or until demo mode is on.
    ''' Input is uppercased and compared as text, so "07" does not match a Risposta of 7. Typing "C"
    ''' at any prompt ends the program at once with End.
    ''' </summary>
    Public Sub CONTROLLO()

        LblDomanda.Visible = True

        LblDomanda.Text = "Questa è la domanda: " & vbCrLf & DOMANDA & vbCrLf & "scrivi C per uscire"

        ' Each pass shows the counters and the hint, reads one reply, and then either leaves the
        ' loop or counts an error; apart from End, Exit Do is the only way out.
        Do
            lblErr.Text = "errori " & ERRORE
            lblAiuto.Visible = True

            If PROVA = 0 Then
                lblAiuto.Text = "per   DEMO    scrivi -> PROVA"

            End If

            If PROVA = 1 Then
                lblAiuto.Text = "   DEMO   Risposta " & Risposta & vbCrLf & "PER USCIRE DA DEMO SCRIVI -> NO"

            End If

            ' From the second wrong try onward, the next pass shows the expected answer beside the
            ' last reply before asking again. ERRORELOCALE is reset only by a correct answer, so
            ' this reveal carries over into the next question until one is answered.
            If ERRORELOCALE > 1 Then

                lblAiuto2.Visible = True
                messaggio.BackColor = Color.Cyan
                lblAiuto2.Text = " GIUSTO è : " & Risposta & " HAI SCRITTO: " & TUARISPOSTA
                MessageBox.Show("RIPROVA")

                lblAiuto2.Visible = False

            End If


            ' The dialog is placed right of and below the form's centre. Cancel returns an empty
            ' string, which does not match any answer.
            TUARISPOSTA = (InputBox(DOMANDA, "per chiudere scrivi C", "Scrivi qui", (Me.Left + Me.Width / 2 + 100), Me.Top + Me.Height / 2 + 50))

            TUARISPOSTA = TUARISPOSTA.ToUpper

            If TUARISPOSTA = "C" Then
                End
            End If

            ' After NO turns demo off, the reply still reaches the answer check, where it fails to
            ' match and is counted as a wrong try.
            If TUARISPOSTA = "NO" Then
                PROVA = 0

            End If


            If TUARISPOSTA = "PROVA" Then
                PROVA = 1

            End If


            ' In demo mode, any reply other than C or NO ends the question unchecked, including
            ' the PROVA that switched demo on.
            If PROVA = 1 Then
                Exit Do
            End If




            If TUARISPOSTA = Risposta Then

                MessageBox.Show("GIUSTO")
                ERRORELOCALE = 0
                Exit Do

            End If


            ' Only the first wrong try shows RIPROVA here; later ones skip it, because the next
            ' pass shows the reveal and its own RIPROVA.
            ERRORE += 1
            ERRORELOCALE += 1
            If ERRORELOCALE > 1 Then
                Continue Do
            End If

            MessageBox.Show("RIPROVA")

            lblErrore.Text = " Errori  " & ERRORE
        Loop

    End Sub


    Private Sub TxtRisposta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LblDomanda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDomanda.Click

    End Sub
    ''' <summary>
    ''' Demo mode starts on, so the first questions show their answers until the user types NO.
    ''' </summary>
    Public Sub New()
        PROVA = 1
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Quizzes every value of the shown exercise: dividend, divisor, quotient, partial dividends,
    ''' products (each asked twice, by name and as a multiplication), partial remainders and final
    ''' remainder. Each CONTROLLO call returns only when its question is finished, so the whole
    ''' sequence runs inside this one click.
    ''' </summary>
    Private Sub btnDomande_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDomande.Click
        btnDomande.Visible = False


        DOMANDA = "numero DIVIDENDO? "
        ' DIVIDENDOpAROLA is already the dividend's text; the Integer answers below become text
        ' when they are assigned to Risposta.
        Risposta = DIVIDENDOpAROLA

        CONTROLLO()

        ''-------------DIVISORE----------------
        DOMANDA = "numero DIVISORE? "
        Risposta = DIVISORE
        CONTROLLO()

        ''-------------QUOTO----------------
        DOMANDA = "numero QUOTO? "
        Risposta = QUOTO
        CONTROLLO()
        '-------------1° DIVIDENDO PARZIALE----------------
        DOMANDA = "numero 1° DIVIDENDO PARZIALE? "
        Risposta = primoDivPar
        CONTROLLO()

        '-------------2° DIVIDENDO PARZIALE----------------
        DOMANDA = "numero 2° DIVIDENDO PARZIALE? "
        Risposta = secondoDivPar
        CONTROLLO()

        '-------------3° DIVIDENDO PARZIALE----------------
        DOMANDA = "numero 3° DIVIDENDO PARZIALE? "
        Risposta = terzoDivPar
        CONTROLLO()


        '-------------1° PRODOTTO PARZIALE----------------
        DOMANDA = "numero 1° PRODOTTO PARZIALE? "
        Risposta = primoProdPa
        CONTROLLO()

        DOMANDA = "RISULTATO DI " & DIVISORE & " X " & CentinaiaQuoto & "? "
        Risposta = primoProdPa
        CONTROLLO()


        '-------------2 °PRODOTTO PARZIALE----------------
        DOMANDA = "numero 2° PRODOTTO PARZIALE? "
        Risposta = secondoProdPa
        CONTROLLO()

        DOMANDA = "RISULTATO DI " & DIVISORE & " X " & DecinaQuoto & "? "
        Risposta = secondoProdPa
        CONTROLLO()

        DOMANDA = "numero 3° PRODOTTO PARZIALE? "
        Risposta = terzoProdPa
        CONTROLLO()

        DOMANDA = "RISULTATO DI " & DIVISORE & " X " & UnitaQuoto & "? "
        Risposta = terzoProdPa
        CONTROLLO()

        '-------------1 ° RESTO PARZIALE----------------
        DOMANDA = "numero 1° RESTO PARZIALE? "
        Risposta = primoResto
        CONTROLLO()

        '-------------2° RESTO PARZIALE----------------
        DOMANDA = "numero 2° RESTO PARZIALE? "
        Risposta = secondoResto
        CONTROLLO()

        '-------------RESTO FINALE----------------
        DOMANDA = "numero   RESTO FINALE? "
        Risposta = terzoResto
        CONTROLLO()
        LblDomanda.Visible = False
        lblAiuto2.Visible = False

        ' After the quiz, btnEsegua and btnPERSONALE open the guided mode.
        btnEsegua.Visible = True
        btnPERSONALE.Visible = True
        lblAiuto.Visible = False
    End Sub

    ''' <summary>
    ''' Starts a new guided exercise: it numbers the exercise, clears the previous solution from the
    ''' form, draws new numbers and runs procedura.
    ''' </summary>
    Private Sub btnEsegua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsegua.Click
        divisione = divisione + 1
        TABELLINACANCELLA()
        LblDivisione.Text = "DIVISIONE N° " & divisione

        btnEsegua.Visible = False
        txtnumResfin.Visible = False
        TXTNUMRFINA.Visible = False


        TextDiv1.Text = ""
        TextDiv1.BackColor = Color.Azure
        Textdiv2.Visible = False
        Textdiv3.Visible = False

        TextNudiv2.Visible = False
        TextNuDiv3.Visible = False
        TxTDIVISORE.Text = ""
        TxTDIVISORE.BackColor = Color.Azure
        txtnumResfin.Visible = False

        TextProd1.Visible = False
        TextProd2.Visible = False
        TextProd3.Visible = False

        Textrest1.Visible = False
        TextRest2.Visible = False
        TextRestfin.Visible = False

        TextNuPr1.Visible = False
        TextNuPr2.Visible = False
        TextNuPr3.Visible = False

        REST3BIS.Visible = False
        TextNuR1.Visible = False
        TextNuRe22.Visible = False
        TxtqUOTO.Text = ""
        TXTnumdiv.Text = ""

        MessageBox.Show("ORA POSSIAMO INIZIARE ")

        sceltadeinumeri()
        MessageBox.Show("ho scelto i numeri ")

        ' procedura blocks in its input boxes until the whole division has been answered, and only
        ' then is btnEsegua shown again.
        procedura()
        btnEsegua.Visible = True
        LblDomanda.Visible = False

        lblAiuto.Visible = False
        lblAiuto2.Visible = False

    End Sub
    ''' <summary>
    ''' Makes the same draw as Button1_Click into the same shared fields, but it hides BtnAvvio, so
    ''' the full-solution view is not offered during the guided run.
    ''' </summary>
    Sub sceltadeinumeri()
        Randomize()

RIDIDIVIDENDO:
        sceltaNum()
        UnitaDivisore = NumeroEstratto


        precedente = UnitaDivisore

        sceltaNum()

        DecinaDivisore = NumeroEstratto

        If DecinaDivisore < 3 Then
            GoTo RIDIDIVIDENDO

        End If


        DIVISORE = DecinaDivisore * 10 + UnitaDivisore
        TxTDIVISORE.Text = DIVISORE

        ''    QUOTO
        precedente = UnitaDivisore
        ' From here the quotient digits are drawn with the same exclusions as in Button1_Click.
        precedente2 = DecinaDivisore
RIUNITAQUOTO:

        sceltaNum()
        If NumeroEstratto < 3 Then

            GoTo RIUNITAQUOTO
        End If
        UnitaQuoto = NumeroEstratto
        precedente = UnitaQuoto

        sceltaNum()

        DecinaQuoto = NumeroEstratto
        precedente = DecinaQuoto
        precedente2 = UnitaQuoto
RIDCENTINAIAQUOTO:
        sceltaNum()
        CentinaiaQuoto = NumeroEstratto
        If CentinaiaQuoto < 4 Then

            GoTo RIDCENTINAIAQUOTO
        End If

        QUOTO = CentinaiaQuoto * 100 + DecinaQuoto * 10 + UnitaQuoto
        DIVIDENDO = QUOTO * DIVISORE

        If DIVIDENDO < 10000 Then
            GoTo RIDIDIVIDENDO
        End If

        TXTnumdiv.Text = DIVIDENDO


        ' The digit strings taken below feed the bring-down steps in procedura.
        DIVIDENDOpAROLA = DIVIDENDO.ToString

        decinaDividendoPar = DIVIDENDOpAROLA.Substring(3, 1)

        messaggio.Text = (decinaDividendoPar)


        UnitaDividendoPar = DIVIDENDOpAROLA.Substring(4, 1)

        BtnAvvio.Visible = False

        Button1.Visible = False
    End Sub

    ''' <summary>
    ''' Walks through the three division steps. For each quotient digit it asks for the partial
    ''' dividend, lets MULTIPLI or personale find the digit, then asks for the product and the
    ''' subtraction, filling the matching boxes after each answer. DividendoLocale and cifraquot
    ''' must be set before each MULTIPLI call, because MULTIPLI and personale build their question
    ''' and expected digit from them.
    ''' </summary>
    Public Sub procedura()

        TextDiv1.Visible = True
        MessageBox.Show("INDIVIDUIAMO IL PRIMO DIVIDENDO PArziale ")

        primoDivPar = DIVIDENDO \ 100
        DOMANDA = "numero 1° DIVIDENDO PARZIALE?"
        Risposta = primoDivPar
        CONTROLLO()

        TextDiv1.Text = " 1° DIVIDENDO parz " & primoDivPar
        DOMANDA = "numero  DIVISORE?"
        Risposta = DIVISORE
        CONTROLLO()
        DividendoLocale = primoDivPar
        cifraquot = CentinaiaQuoto

        MULTIPLI()

        primoProdPa = DIVISORE * CentinaiaQuoto
        DOMANDA = "risultato di " & DIVISORE & " x " & CentinaiaQuoto
        Risposta = primoProdPa
        CONTROLLO()

        TextNuPr1.Visible = True
        TextNuPr1.Text = primoProdPa
        TextProd1.Visible = True
        Textrest1.Visible = True
        primoResto = primoDivPar - primoProdPa

        DOMANDA = "risultato di " & primoDivPar & " - " & primoProdPa
        Risposta = primoResto
        CONTROLLO()
        TextNuR1.Visible = True
        TextNuR1.Text = primoResto
        If primoResto < 10 Then
            TextNuR1.Text = "0" & primoResto
        End If

        MessageBox.Show("Forza che ce la fai!")
        TABELLINACANCELLA()

        ' The value is worked out before the next two questions, which check the brought-down
        ' digit and then this partial dividend.
        secondoDivPar = primoResto * 10 + decinaDividendoPar
        DOMANDA = "abbasso il numero?"
        Risposta = decinaDividendoPar
        CONTROLLO()

        DOMANDA = "numero del 2° DIVIDENDO PARZIALE?"
        Risposta = secondoDivPar
        CONTROLLO()

        Textdiv2.Visible = True

        TextNudiv2.Visible = True

        TextNudiv2.Text = secondoDivPar

        If secondoDivPar < 100 Then
            TextNudiv2.Text = "--" & secondoDivPar
        End If
        DividendoLocale = secondoDivPar
        cifraquot = DecinaQuoto

        MULTIPLI()
        ' MULTIPLI has already appended the tens digit; this rewrites the box with the first two
        ' quotient digits.
        TxtqUOTO.Text = CentinaiaQuoto & DecinaQuoto
        secondoProdPa = DIVISORE * DecinaQuoto
        DOMANDA = "risultato di " & DIVISORE & " x " & DecinaQuoto
        Risposta = secondoProdPa
        CONTROLLO()

        TextNuPr2.Visible = True
        TextNuPr2.Text = secondoProdPa

        If secondoProdPa < 100 Then
            TextNuPr2.Text = "=" & secondoProdPa
        End If

        TextProd2.Visible = True
        TextRest2.Visible = True


        secondoResto = secondoDivPar - secondoProdPa
        DOMANDA = "risultato di " & secondoDivPar & " - " & secondoProdPa
        Risposta = secondoResto
        CONTROLLO()

        TextNuRe22.Visible = True
        TextNuRe22.Text = secondoResto
        If secondoResto < 10 Then
            TextNuRe22.Text = "0" & secondoResto
        End If

        TABELLINACANCELLA()
        MessageBox.Show("Sei a buon punto, non ti arrendere!")

        Textdiv3.Visible = True
        DOMANDA = "abbasso il numero?"
        Risposta = UnitaDividendoPar
        CONTROLLO()


        ' The same bring-down as in the second step, this time using the dividend's units digit.
        terzoDivPar = secondoResto * 10 + UnitaDividendoPar
        DOMANDA = "numero del 3° DIVIDENDO PARZIALE?"
        Risposta = terzoDivPar
        CONTROLLO()

        TextNuDiv3.Visible = True
        TextNuDiv3.Text = terzoDivPar
        If terzoDivPar < 100 Then
            TextNuDiv3.Text = "--" & terzoDivPar
        End If

        DividendoLocale = terzoDivPar
        cifraquot = UnitaQuoto

        MULTIPLI()
        terzoProdPa = DIVISORE * UnitaQuoto
        DOMANDA = "risultato di " & DIVISORE & " x " & UnitaQuoto
        Risposta = terzoProdPa
        CONTROLLO()

        TextNuPr3.Visible = True
        TextNuPr3.Text = terzoProdPa
        If terzoProdPa < 100 Then
            TextNuPr3.Text = "=" & terzoProdPa
        End If
        TextProd3.Visible = True

        ' This is 0 here as well, because the dividend is an exact multiple of the divisor.
        terzoResto = terzoDivPar - terzoProdPa
        DOMANDA = "risultato di " & terzoDivPar & " - " & terzoProdPa
        Risposta = terzoResto
        CONTROLLO()

        REST3BIS.Visible = True
        TXTNUMRFINA.Visible = True
        TXTNUMRFINA.Text = terzoResto

        BtnAvvio.Visible = False


    End Sub
    ''' <summary>
    ''' Asks whether the user knows the next quotient digit (DividendoLocale divided by DIVISORE),
    ''' then asks for that digit and appends it to TxtqUOTO. S goes straight to the digit question,
    ''' N first shows the divisor's table, and C ends the program.
    ''' </summary>
    Sub MULTIPLI()

        MessageBox.Show("MULTIPLI  ")
        DOMANDA = DividendoLocale & " : " & DIVISORE & " = ?"
        DOMANDA = "CONOSCI IL RISULTATO DI " & DOMANDA & vbCrLf & "scrivi S oppure N"

        LblDomanda.Text = "Questa è la domanda: " & vbCrLf & DOMANDA & vbCrLf & "scrivi C per uscire"

        Do

            lblAiuto.Text = ""


            TUARISPOSTA = (InputBox(DOMANDA, "per chiudere scrivi C", "Scrivi S oppure N", (Me.Left + Me.Width / 2 + 100), Me.Top + Me.Height / 2 + 50))

            TUARISPOSTA = TUARISPOSTA.ToUpper

            If TUARISPOSTA = "C" Then
                End
            End If


            If TUARISPOSTA = "S" Then
                Exit Do

            End If

            ' With personal search on, every answer other than "S" runs personale, including "N";
            ' personale asks for the quotient digit and writes it, so MULTIPLI ends there. Without
            ' it, any text other than "S" or "N" repeats the question.
            If sceltapersonale = 1 Then
                personale()
                Exit Sub
            End If
            If TUARISPOSTA = "N" Then
                GoTo mulmul
            End If

        Loop

' Risposta is cifraquot as text, so the character appended to TxtqUOTO is the quotient digit
' itself; 298 : 47 expects 6.
incognitamult:
        DOMANDA = DividendoLocale & " : " & DIVISORE & " = ?"
        Risposta = cifraquot
        CONTROLLO()

        TABELLINACANCELLA()
        TxtqUOTO.Text = TxtqUOTO.Text & Risposta

        MessageBox.Show(" fine multipli  ")
        Exit Sub

' The table stays on screen during the digit question and is hidden once the digit is answered.
mulmul:
        MessageBox.Show(" OSSERVA I MULTIPLI E SCEGLI IL QUOTO GIUSTO  ")
        TABELLINA()

        GoTo incognitamult

    End Sub


    ''' <summary>
    ''' Hides the step labels and restores the first box's colour, as part of btnEsegua_Click does,
    ''' but leaves every text and the numeric boxes unchanged.
    ''' </summary>
    Sub cancellabox()
        TextDiv1.BackColor = Color.Azure
        Textdiv2.Visible = False
        Textdiv3.Visible = False

        TextProd1.Visible = False
        TextProd2.Visible = False
        TextProd3.Visible = False

        Textrest1.Visible = False
        TextRest2.Visible = False
        TextRestfin.Visible = False

        REST3BIS.Visible = False

        MessageBox.Show("fine cancella box ")

    End Sub

    Private Sub LBT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBT2.Click

    End Sub
    ''' <summary>
    ''' Lists the divisor times 2 to 9. Quotient digits are always drawn from 2 to 9, so the right
    ''' product is one of these eight rows, such as 47 X 6 = 282.
    ''' </summary>
    Sub TABELLINA()

        LBT2.Visible = True
        LBT3.Visible = True
        LBT4.Visible = True
        LBT5.Visible = True
        LBT6.Visible = True
        LBT7.Visible = True
        LBT8.Visible = True
        LBT9.Visible = True


        LBT2.Text = DIVISORE & " X " & "2" & " = " & DIVISORE * 2
        LBT3.Text = DIVISORE & " X " & "3" & " = " & DIVISORE * 3
        LBT4.Text = DIVISORE & " X " & "4" & " = " & DIVISORE * 4
        LBT5.Text = DIVISORE & " X " & "5" & " = " & DIVISORE * 5
        LBT6.Text = DIVISORE & " X " & "6" & " = " & DIVISORE * 6
        LBT7.Text = DIVISORE & " X " & "7" & " = " & DIVISORE * 7
        LBT8.Text = DIVISORE & " X " & "8" & " = " & DIVISORE * 8
        LBT9.Text = DIVISORE & " X " & "9" & " = " & DIVISORE * 9
    End Sub
    ''' <summary>
    ''' Hides the eight rows again; this runs after each digit search and when a new exercise
    ''' starts.
    ''' </summary>
    Sub TABELLINACANCELLA()
        LBT2.Visible = False
        LBT3.Visible = False
        LBT4.Visible = False
        LBT5.Visible = False
        LBT6.Visible = False
        LBT7.Visible = False
        LBT8.Visible = False
        LBT9.Visible = False

    End Sub
    ''' <summary>
    ''' Replaces the S/N question once btnPERSONALE has been pressed. The user picks a multiplier
    ''' and sees the divisor, multiplier and product in TextBox3, TextBox4 and TextBox7, then
    ''' answers the quotient digit as in MULTIPLI, after which the extra boxes are hidden.
    ''' </summary>
    Sub personale()
        TextBox3.Visible = True
        TextBox4.Visible = True
        TextBox7.Visible = True
        PictureBox3.Visible = True
        MessageBox.Show("Stai cercando un multiplo di " & DIVISORE)
        DOMANDA = "VUOI MOLTIPLICARE PER ?"
        LblDomanda.Text = "Questa è la domanda: " & vbCrLf & "VUOI MOLTIPLICARE PER ?" & vbCrLf & "scrivi C per uscire"
        lblAiuto.Text = ""

MOLTIPLICATORE:
        TUARISPOSTA = (InputBox(DOMANDA, "per chiudere scrivi C", "Scrivi qui", (Me.Left + Me.Width / 2 + 100), Me.Top + Me.Height / 2 + 50))

        TUARISPOSTA = TUARISPOSTA.ToUpper

        If TUARISPOSTA = "C" Then
            End
        End If
        ' Only numeric text passes; anything else, including the empty reply from Cancel, asks
        ' again.
        If Not IsNumeric(TUARISPOSTA) Then
            GoTo MOLTIPLICATORE
        End If
        TextBox3.Text = DIVISORE
        TextBox4.Text = TUARISPOSTA
        TextBox7.Visible = True
        DOMANDA = "Risultato di " & DIVISORE & " x " & TUARISPOSTA & " = ?"
        TextBox3.Text = DIVISORE
        TextBox4.Text = TUARISPOSTA
        ' Text that is not a number was asked again above, so the multiplier converts to a number here.
        TextBox7.Text = TUARISPOSTA * DIVISORE

        LblDomanda.Text = "Questa è la domanda: " & vbCrLf & DOMANDA & vbCrLf & "scrivi C per uscire"
        lblAiuto.Text = ""


        ' Only C is acted on for this reply; the method then moves on to the quotient-digit
        ' question.
        TUARISPOSTA = (InputBox(DOMANDA, "per chiudere scrivi C", "Scrivi qui", (Me.Left + Me.Width / 2 + 100), Me.Top + Me.Height / 2 + 50))

        TUARISPOSTA = TUARISPOSTA.ToUpper

        If TUARISPOSTA = "C" Then
            End
        End If


incognitamult:
        DOMANDA = DividendoLocale & " : " & DIVISORE & " = ?"
        Risposta = cifraquot
        CONTROLLO()

        TABELLINACANCELLA()
        TxtqUOTO.Text = TxtqUOTO.Text & Risposta

        MessageBox.Show(" fine multipli  ")
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox7.Visible = False
        PictureBox3.Visible = False
        Exit Sub

    End Sub

    Private Sub btnPERSONALE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPERSONALE.Click
        ' From now on, MULTIPLI hands every digit search to personale; nothing in this file sets
        ' sceltapersonale back to 0.
        sceltapersonale = 1
        btnPERSONALE.Visible = False
    End Sub

    Private Sub LblDivisione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDivisione.Click

    End Sub

    Private Sub TextRest2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextRest2.TextChanged

    End Sub

    Private Sub TextDiv1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextDiv1.TextChanged

    End Sub
End Class
