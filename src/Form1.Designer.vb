<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TXTnumdiv = New System.Windows.Forms.TextBox()
        Me.TxTDIVISORE = New System.Windows.Forms.TextBox()
        Me.TextNuPr1 = New System.Windows.Forms.TextBox()
        Me.TxtqUOTO = New System.Windows.Forms.TextBox()
        Me.TextNuR1 = New System.Windows.Forms.TextBox()
        Me.TextNudiv2 = New System.Windows.Forms.TextBox()
        Me.TextDiv1 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextNuPr2 = New System.Windows.Forms.TextBox()
        Me.TextNuRe22 = New System.Windows.Forms.TextBox()
        Me.TextNuDiv3 = New System.Windows.Forms.TextBox()
        Me.TextNuPr3 = New System.Windows.Forms.TextBox()
        Me.TextProd1 = New System.Windows.Forms.TextBox()
        Me.Textdiv2 = New System.Windows.Forms.TextBox()
        Me.Textrest1 = New System.Windows.Forms.TextBox()
        Me.Textdiv3 = New System.Windows.Forms.TextBox()
        Me.TextRest2 = New System.Windows.Forms.TextBox()
        Me.TextProd2 = New System.Windows.Forms.TextBox()
        Me.TextRestfin = New System.Windows.Forms.TextBox()
        Me.TextProd3 = New System.Windows.Forms.TextBox()
        Me.txtnumResfin = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.messaggio = New System.Windows.Forms.Label()
        Me.BtnAvvio = New System.Windows.Forms.Button()
        Me.LblDomanda = New System.Windows.Forms.Label()
        Me.lblErrore = New System.Windows.Forms.Label()
        Me.btnDomande = New System.Windows.Forms.Button()
        Me.REST3BIS = New System.Windows.Forms.TextBox()
        Me.TXTNUMRFINA = New System.Windows.Forms.TextBox()
        Me.lblAiuto = New System.Windows.Forms.Label()
        Me.lblAiuto2 = New System.Windows.Forms.Label()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.btnEsegua = New System.Windows.Forms.Button()
        Me.LBT2 = New System.Windows.Forms.Label()
        Me.LBT9 = New System.Windows.Forms.Label()
        Me.LBT4 = New System.Windows.Forms.Label()
        Me.LBT5 = New System.Windows.Forms.Label()
        Me.LBT6 = New System.Windows.Forms.Label()
        Me.LBT7 = New System.Windows.Forms.Label()
        Me.LBT8 = New System.Windows.Forms.Label()
        Me.LBT3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.btnPERSONALE = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LblDivisione = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(696, 427)
        Me.Button1.Margin = New System.Windows.Forms.Padding(6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(167, 122)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "PARTENZA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TXTnumdiv
        '
        Me.TXTnumdiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTnumdiv.Location = New System.Drawing.Point(487, 70)
        Me.TXTnumdiv.Margin = New System.Windows.Forms.Padding(6)
        Me.TXTnumdiv.Name = "TXTnumdiv"
        Me.TXTnumdiv.Size = New System.Drawing.Size(175, 40)
        Me.TXTnumdiv.TabIndex = 3
        Me.TXTnumdiv.Text = " "
        '
        'TxTDIVISORE
        '
        Me.TxTDIVISORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxTDIVISORE.Location = New System.Drawing.Point(718, 74)
        Me.TxTDIVISORE.Margin = New System.Windows.Forms.Padding(6)
        Me.TxTDIVISORE.Name = "TxTDIVISORE"
        Me.TxTDIVISORE.Size = New System.Drawing.Size(90, 40)
        Me.TxTDIVISORE.TabIndex = 4
        Me.TxTDIVISORE.Text = " "
        '
        'TextNuPr1
        '
        Me.TextNuPr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNuPr1.Location = New System.Drawing.Point(487, 132)
        Me.TextNuPr1.Margin = New System.Windows.Forms.Padding(6)
        Me.TextNuPr1.Name = "TextNuPr1"
        Me.TextNuPr1.Size = New System.Drawing.Size(175, 40)
        Me.TextNuPr1.TabIndex = 5
        Me.TextNuPr1.Text = "=90"
        Me.TextNuPr1.Visible = False
        '
        'TxtqUOTO
        '
        Me.TxtqUOTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtqUOTO.Location = New System.Drawing.Point(710, 200)
        Me.TxtqUOTO.Margin = New System.Windows.Forms.Padding(6)
        Me.TxtqUOTO.Name = "TxtqUOTO"
        Me.TxtqUOTO.Size = New System.Drawing.Size(115, 40)
        Me.TxtqUOTO.TabIndex = 6
        Me.TxtqUOTO.Text = " "
        '
        'TextNuR1
        '
        Me.TextNuR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNuR1.Location = New System.Drawing.Point(497, 196)
        Me.TextNuR1.Margin = New System.Windows.Forms.Padding(6)
        Me.TextNuR1.Name = "TextNuR1"
        Me.TextNuR1.Size = New System.Drawing.Size(165, 40)
        Me.TextNuR1.TabIndex = 7
        Me.TextNuR1.Text = "19"
        Me.TextNuR1.Visible = False
        '
        'TextNudiv2
        '
        Me.TextNudiv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNudiv2.Location = New System.Drawing.Point(497, 276)
        Me.TextNudiv2.Margin = New System.Windows.Forms.Padding(6)
        Me.TextNudiv2.Name = "TextNudiv2"
        Me.TextNudiv2.Size = New System.Drawing.Size(165, 40)
        Me.TextNudiv2.TabIndex = 8
        Me.TextNudiv2.Text = "193" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextNudiv2.Visible = False
        '
        'TextDiv1
        '
        Me.TextDiv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDiv1.Location = New System.Drawing.Point(39, 74)
        Me.TextDiv1.Margin = New System.Windows.Forms.Padding(6)
        Me.TextDiv1.Name = "TextDiv1"
        Me.TextDiv1.Size = New System.Drawing.Size(188, 26)
        Me.TextDiv1.TabIndex = 9
        Me.TextDiv1.Text = "1° DIVIDENDO PARZ."
        Me.TextDiv1.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(820, 74)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(6)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(135, 29)
        Me.TextBox8.TabIndex = 10
        Me.TextBox8.Text = "DIVISORE"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(837, 207)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(6)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(135, 29)
        Me.TextBox9.TabIndex = 11
        Me.TextBox9.Text = "QUO.... " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " "
        '
        'TextNuPr2
        '
        Me.TextNuPr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNuPr2.Location = New System.Drawing.Point(497, 349)
        Me.TextNuPr2.Margin = New System.Windows.Forms.Padding(6)
        Me.TextNuPr2.Name = "TextNuPr2"
        Me.TextNuPr2.Size = New System.Drawing.Size(165, 40)
        Me.TextNuPr2.TabIndex = 12
        Me.TextNuPr2.Text = "180"
        Me.TextNuPr2.Visible = False
        '
        'TextNuRe22
        '
        Me.TextNuRe22.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNuRe22.Location = New System.Drawing.Point(515, 409)
        Me.TextNuRe22.Margin = New System.Windows.Forms.Padding(6)
        Me.TextNuRe22.Name = "TextNuRe22"
        Me.TextNuRe22.Size = New System.Drawing.Size(147, 40)
        Me.TextNuRe22.TabIndex = 13
        Me.TextNuRe22.Text = "13" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextNuRe22.Visible = False
        '
        'TextNuDiv3
        '
        Me.TextNuDiv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNuDiv3.Location = New System.Drawing.Point(516, 472)
        Me.TextNuDiv3.Margin = New System.Windows.Forms.Padding(6)
        Me.TextNuDiv3.Name = "TextNuDiv3"
        Me.TextNuDiv3.Size = New System.Drawing.Size(126, 40)
        Me.TextNuDiv3.TabIndex = 14
        Me.TextNuDiv3.Text = "35" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextNuDiv3.Visible = False
        '
        'TextNuPr3
        '
        Me.TextNuPr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNuPr3.Location = New System.Drawing.Point(516, 524)
        Me.TextNuPr3.Margin = New System.Windows.Forms.Padding(6)
        Me.TextNuPr3.Name = "TextNuPr3"
        Me.TextNuPr3.Size = New System.Drawing.Size(106, 40)
        Me.TextNuPr3.TabIndex = 15
        Me.TextNuPr3.Text = "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5"
        Me.TextNuPr3.Visible = False
        '
        'TextProd1
        '
        Me.TextProd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProd1.Location = New System.Drawing.Point(39, 147)
        Me.TextProd1.Margin = New System.Windows.Forms.Padding(6)
        Me.TextProd1.Name = "TextProd1"
        Me.TextProd1.Size = New System.Drawing.Size(188, 26)
        Me.TextProd1.TabIndex = 16
        Me.TextProd1.Text = "1° PRODOTTO PARZ.."
        Me.TextProd1.Visible = False
        '
        'Textdiv2
        '
        Me.Textdiv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textdiv2.Location = New System.Drawing.Point(39, 280)
        Me.Textdiv2.Margin = New System.Windows.Forms.Padding(6)
        Me.Textdiv2.Name = "Textdiv2"
        Me.Textdiv2.Size = New System.Drawing.Size(188, 26)
        Me.Textdiv2.TabIndex = 18
        Me.Textdiv2.Text = "2° DIVIDENDO PARZ."
        Me.Textdiv2.Visible = False
        '
        'Textrest1
        '
        Me.Textrest1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textrest1.Location = New System.Drawing.Point(39, 214)
        Me.Textrest1.Margin = New System.Windows.Forms.Padding(6)
        Me.Textrest1.Name = "Textrest1"
        Me.Textrest1.Size = New System.Drawing.Size(188, 26)
        Me.Textrest1.TabIndex = 17
        Me.Textrest1.Text = "1° RESTO parz"
        Me.Textrest1.Visible = False
        '
        'Textdiv3
        '
        Me.Textdiv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textdiv3.Location = New System.Drawing.Point(44, 490)
        Me.Textdiv3.Margin = New System.Windows.Forms.Padding(6)
        Me.Textdiv3.Name = "Textdiv3"
        Me.Textdiv3.Size = New System.Drawing.Size(183, 26)
        Me.Textdiv3.TabIndex = 21
        Me.Textdiv3.Text = "3° DIVIDENDO PARZ."
        Me.Textdiv3.Visible = False
        '
        'TextRest2
        '
        Me.TextRest2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextRest2.Location = New System.Drawing.Point(44, 427)
        Me.TextRest2.Margin = New System.Windows.Forms.Padding(6)
        Me.TextRest2.Name = "TextRest2"
        Me.TextRest2.Size = New System.Drawing.Size(183, 26)
        Me.TextRest2.TabIndex = 20
        Me.TextRest2.Text = "2° RESTO PARZ"
        Me.TextRest2.Visible = False
        '
        'TextProd2
        '
        Me.TextProd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProd2.Location = New System.Drawing.Point(44, 364)
        Me.TextProd2.Margin = New System.Windows.Forms.Padding(6)
        Me.TextProd2.Name = "TextProd2"
        Me.TextProd2.Size = New System.Drawing.Size(183, 26)
        Me.TextProd2.TabIndex = 19
        Me.TextProd2.Text = "2° PRODOTTO PARZ.."
        Me.TextProd2.Visible = False
        '
        'TextRestfin
        '
        Me.TextRestfin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextRestfin.Location = New System.Drawing.Point(44, 818)
        Me.TextRestfin.Margin = New System.Windows.Forms.Padding(6)
        Me.TextRestfin.Name = "TextRestfin"
        Me.TextRestfin.Size = New System.Drawing.Size(378, 26)
        Me.TextRestfin.TabIndex = 23
        Me.TextRestfin.Text = " RESTO FINALE"
        Me.TextRestfin.Visible = False
        '
        'TextProd3
        '
        Me.TextProd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProd3.Location = New System.Drawing.Point(44, 546)
        Me.TextProd3.Margin = New System.Windows.Forms.Padding(6)
        Me.TextProd3.Name = "TextProd3"
        Me.TextProd3.Size = New System.Drawing.Size(183, 26)
        Me.TextProd3.TabIndex = 22
        Me.TextProd3.Text = "3° PRODOTTO PARZ.."
        Me.TextProd3.Visible = False
        '
        'txtnumResfin
        '
        Me.txtnumResfin.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnumResfin.Location = New System.Drawing.Point(629, 825)
        Me.txtnumResfin.Margin = New System.Windows.Forms.Padding(6)
        Me.txtnumResfin.Name = "txtnumResfin"
        Me.txtnumResfin.Size = New System.Drawing.Size(90, 40)
        Me.txtnumResfin.TabIndex = 24
        Me.txtnumResfin.Text = "0"
        Me.txtnumResfin.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(674, 88)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 487)
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox2.Location = New System.Drawing.Point(674, 153)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(255, 15)
        Me.PictureBox2.TabIndex = 26
        Me.PictureBox2.TabStop = False
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(418, 8)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(6)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(226, 29)
        Me.TextBox17.TabIndex = 27
        Me.TextBox17.Text = "DIVIDENDO"
        '
        'messaggio
        '
        Me.messaggio.AutoSize = True
        Me.messaggio.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.messaggio.Location = New System.Drawing.Point(193, 1017)
        Me.messaggio.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.messaggio.Name = "messaggio"
        Me.messaggio.Size = New System.Drawing.Size(66, 24)
        Me.messaggio.TabIndex = 28
        Me.messaggio.Text = "Label1"
        Me.messaggio.Visible = False
        '
        'BtnAvvio
        '
        Me.BtnAvvio.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAvvio.Location = New System.Drawing.Point(710, 364)
        Me.BtnAvvio.Margin = New System.Windows.Forms.Padding(6)
        Me.BtnAvvio.Name = "BtnAvvio"
        Me.BtnAvvio.Size = New System.Drawing.Size(187, 66)
        Me.BtnAvvio.TabIndex = 29
        Me.BtnAvvio.Text = "avvio"
        Me.BtnAvvio.UseVisualStyleBackColor = True
        Me.BtnAvvio.Visible = False
        '
        'LblDomanda
        '
        Me.LblDomanda.AutoSize = True
        Me.LblDomanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDomanda.Location = New System.Drawing.Point(742, 315)
        Me.LblDomanda.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.LblDomanda.Name = "LblDomanda"
        Me.LblDomanda.Size = New System.Drawing.Size(101, 25)
        Me.LblDomanda.TabIndex = 30
        Me.LblDomanda.Text = "domanda"
        Me.LblDomanda.Visible = False
        '
        'lblErrore
        '
        Me.lblErrore.AutoSize = True
        Me.lblErrore.Location = New System.Drawing.Point(1947, 94)
        Me.lblErrore.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lblErrore.Name = "lblErrore"
        Me.lblErrore.Size = New System.Drawing.Size(81, 24)
        Me.lblErrore.TabIndex = 31
        Me.lblErrore.Text = "ERRORI"
        '
        'btnDomande
        '
        Me.btnDomande.Location = New System.Drawing.Point(691, 13)
        Me.btnDomande.Margin = New System.Windows.Forms.Padding(6)
        Me.btnDomande.Name = "btnDomande"
        Me.btnDomande.Size = New System.Drawing.Size(206, 52)
        Me.btnDomande.TabIndex = 32
        Me.btnDomande.Text = "Clicca qui"
        Me.btnDomande.UseVisualStyleBackColor = True
        Me.btnDomande.Visible = False
        '
        'REST3BIS
        '
        Me.REST3BIS.Location = New System.Drawing.Point(50, 594)
        Me.REST3BIS.Name = "REST3BIS"
        Me.REST3BIS.Size = New System.Drawing.Size(177, 29)
        Me.REST3BIS.TabIndex = 33
        Me.REST3BIS.Text = "  RESTO FINALE"
        Me.REST3BIS.Visible = False
        '
        'TXTNUMRFINA
        '
        Me.TXTNUMRFINA.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTNUMRFINA.Location = New System.Drawing.Point(536, 576)
        Me.TXTNUMRFINA.Name = "TXTNUMRFINA"
        Me.TXTNUMRFINA.Size = New System.Drawing.Size(70, 40)
        Me.TXTNUMRFINA.TabIndex = 34
        Me.TXTNUMRFINA.Visible = False
        '
        'lblAiuto
        '
        Me.lblAiuto.AutoSize = True
        Me.lblAiuto.BackColor = System.Drawing.Color.Cyan
        Me.lblAiuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAiuto.Location = New System.Drawing.Point(733, 642)
        Me.lblAiuto.Name = "lblAiuto"
        Me.lblAiuto.Size = New System.Drawing.Size(75, 25)
        Me.lblAiuto.TabIndex = 35
        Me.lblAiuto.Text = "AIUTO"
        Me.lblAiuto.Visible = False
        '
        'lblAiuto2
        '
        Me.lblAiuto2.AutoSize = True
        Me.lblAiuto2.Location = New System.Drawing.Point(110, 658)
        Me.lblAiuto2.Name = "lblAiuto2"
        Me.lblAiuto2.Size = New System.Drawing.Size(66, 24)
        Me.lblAiuto2.TabIndex = 36
        Me.lblAiuto2.Text = "Label1"
        Me.lblAiuto2.Visible = False
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.Location = New System.Drawing.Point(40, 13)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(81, 24)
        Me.lblErr.TabIndex = 37
        Me.lblErr.Text = "ERRORI"
        '
        'btnEsegua
        '
        Me.btnEsegua.Location = New System.Drawing.Point(674, 569)
        Me.btnEsegua.Name = "btnEsegua"
        Me.btnEsegua.Size = New System.Drawing.Size(223, 98)
        Me.btnEsegua.TabIndex = 38
        Me.btnEsegua.Text = "ESEGUO UNA DIVISIONE &" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "clicca"
        Me.btnEsegua.UseVisualStyleBackColor = True
        Me.btnEsegua.Visible = False
        '
        'LBT2
        '
        Me.LBT2.AutoSize = True
        Me.LBT2.Location = New System.Drawing.Point(304, 110)
        Me.LBT2.Name = "LBT2"
        Me.LBT2.Size = New System.Drawing.Size(137, 24)
        Me.LBT2.TabIndex = 39
        Me.LBT2.Text = "DIVISORE  x  2"
        Me.LBT2.Visible = False
        '
        'LBT9
        '
        Me.LBT9.AutoSize = True
        Me.LBT9.Location = New System.Drawing.Point(303, 404)
        Me.LBT9.Name = "LBT9"
        Me.LBT9.Size = New System.Drawing.Size(132, 24)
        Me.LBT9.TabIndex = 46
        Me.LBT9.Text = "DIVISORE  x 9"
        Me.LBT9.Visible = False
        '
        'LBT4
        '
        Me.LBT4.AutoSize = True
        Me.LBT4.Location = New System.Drawing.Point(299, 187)
        Me.LBT4.Name = "LBT4"
        Me.LBT4.Size = New System.Drawing.Size(132, 24)
        Me.LBT4.TabIndex = 41
        Me.LBT4.Text = "DIVISORE  x 4"
        Me.LBT4.Visible = False
        '
        'LBT5
        '
        Me.LBT5.AutoSize = True
        Me.LBT5.Location = New System.Drawing.Point(301, 231)
        Me.LBT5.Name = "LBT5"
        Me.LBT5.Size = New System.Drawing.Size(132, 24)
        Me.LBT5.TabIndex = 42
        Me.LBT5.Text = "DIVISORE  x 5"
        Me.LBT5.Visible = False
        '
        'LBT6
        '
        Me.LBT6.AutoSize = True
        Me.LBT6.Location = New System.Drawing.Point(299, 276)
        Me.LBT6.Name = "LBT6"
        Me.LBT6.Size = New System.Drawing.Size(132, 24)
        Me.LBT6.TabIndex = 43
        Me.LBT6.Text = "DIVISORE  x 6"
        Me.LBT6.Visible = False
        '
        'LBT7
        '
        Me.LBT7.AutoSize = True
        Me.LBT7.Location = New System.Drawing.Point(303, 315)
        Me.LBT7.Name = "LBT7"
        Me.LBT7.Size = New System.Drawing.Size(132, 24)
        Me.LBT7.TabIndex = 44
        Me.LBT7.Text = "DIVISORE  x 7"
        Me.LBT7.Visible = False
        '
        'LBT8
        '
        Me.LBT8.AutoSize = True
        Me.LBT8.Location = New System.Drawing.Point(301, 360)
        Me.LBT8.Name = "LBT8"
        Me.LBT8.Size = New System.Drawing.Size(132, 24)
        Me.LBT8.TabIndex = 45
        Me.LBT8.Text = "DIVISORE  x 8"
        Me.LBT8.Visible = False
        '
        'LBT3
        '
        Me.LBT3.AutoSize = True
        Me.LBT3.Location = New System.Drawing.Point(304, 149)
        Me.LBT3.Name = "LBT3"
        Me.LBT3.Size = New System.Drawing.Size(132, 24)
        Me.LBT3.TabIndex = 40
        Me.LBT3.Text = "DIVISORE  x 3"
        Me.LBT3.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(327, 448)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(104, 29)
        Me.TextBox3.TabIndex = 49
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(399, 490)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(32, 29)
        Me.TextBox4.TabIndex = 50
        Me.TextBox4.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Red
        Me.PictureBox3.Location = New System.Drawing.Point(320, 539)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(115, 8)
        Me.PictureBox3.TabIndex = 51
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(326, 569)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(105, 29)
        Me.TextBox7.TabIndex = 54
        Me.TextBox7.Visible = False
        '
        'btnPERSONALE
        '
        Me.btnPERSONALE.Location = New System.Drawing.Point(313, 604)
        Me.btnPERSONALE.Name = "btnPERSONALE"
        Me.btnPERSONALE.Size = New System.Drawing.Size(228, 77)
        Me.btnPERSONALE.TabIndex = 55
        Me.btnPERSONALE.Text = "Voglio fare la ricerca personale del multiplo"
        Me.btnPERSONALE.UseVisualStyleBackColor = True
        Me.btnPERSONALE.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(437, 448)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(32, 29)
        Me.TextBox1.TabIndex = 56
        Me.TextBox1.Text = "x"
        Me.TextBox1.Visible = False
        '
        'LblDivisione
        '
        Me.LblDivisione.AutoSize = True
        Me.LblDivisione.Location = New System.Drawing.Point(198, 13)
        Me.LblDivisione.Name = "LblDivisione"
        Me.LblDivisione.Size = New System.Drawing.Size(108, 24)
        Me.LblDivisione.TabIndex = 57
        Me.LblDivisione.Text = "Divisione n°"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 774)
        Me.Controls.Add(Me.LblDivisione)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnPERSONALE)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.LBT9)
        Me.Controls.Add(Me.LBT8)
        Me.Controls.Add(Me.LBT7)
        Me.Controls.Add(Me.LBT6)
        Me.Controls.Add(Me.LBT5)
        Me.Controls.Add(Me.LBT4)
        Me.Controls.Add(Me.LBT3)
        Me.Controls.Add(Me.LBT2)
        Me.Controls.Add(Me.btnEsegua)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.lblAiuto2)
        Me.Controls.Add(Me.lblAiuto)
        Me.Controls.Add(Me.TXTNUMRFINA)
        Me.Controls.Add(Me.REST3BIS)
        Me.Controls.Add(Me.btnDomande)
        Me.Controls.Add(Me.lblErrore)
        Me.Controls.Add(Me.LblDomanda)
        Me.Controls.Add(Me.BtnAvvio)
        Me.Controls.Add(Me.messaggio)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtnumResfin)
        Me.Controls.Add(Me.TextRestfin)
        Me.Controls.Add(Me.TextProd3)
        Me.Controls.Add(Me.Textdiv3)
        Me.Controls.Add(Me.TextRest2)
        Me.Controls.Add(Me.TextProd2)
        Me.Controls.Add(Me.Textdiv2)
        Me.Controls.Add(Me.Textrest1)
        Me.Controls.Add(Me.TextProd1)
        Me.Controls.Add(Me.TextNuPr3)
        Me.Controls.Add(Me.TextNuDiv3)
        Me.Controls.Add(Me.TextNuRe22)
        Me.Controls.Add(Me.TextNuPr2)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextDiv1)
        Me.Controls.Add(Me.TextNudiv2)
        Me.Controls.Add(Me.TextNuR1)
        Me.Controls.Add(Me.TxtqUOTO)
        Me.Controls.Add(Me.TextNuPr1)
        Me.Controls.Add(Me.TxTDIVISORE)
        Me.Controls.Add(Me.TXTnumdiv)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "DIVISIONI A DUE CIFRE"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TXTnumdiv As System.Windows.Forms.TextBox
    Friend WithEvents TxTDIVISORE As System.Windows.Forms.TextBox
    Friend WithEvents TextNuPr1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtqUOTO As System.Windows.Forms.TextBox
    Friend WithEvents TextNuR1 As System.Windows.Forms.TextBox
    Friend WithEvents TextNudiv2 As System.Windows.Forms.TextBox
    Friend WithEvents TextDiv1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextNuPr2 As System.Windows.Forms.TextBox
    Friend WithEvents TextNuRe22 As System.Windows.Forms.TextBox
    Friend WithEvents TextNuDiv3 As System.Windows.Forms.TextBox
    Friend WithEvents TextNuPr3 As System.Windows.Forms.TextBox
    Friend WithEvents TextProd1 As System.Windows.Forms.TextBox
    Friend WithEvents Textdiv2 As System.Windows.Forms.TextBox
    Friend WithEvents Textrest1 As System.Windows.Forms.TextBox
    Friend WithEvents Textdiv3 As System.Windows.Forms.TextBox
    Friend WithEvents TextRest2 As System.Windows.Forms.TextBox
    Friend WithEvents TextProd2 As System.Windows.Forms.TextBox
    Friend WithEvents TextRestfin As System.Windows.Forms.TextBox
    Friend WithEvents TextProd3 As System.Windows.Forms.TextBox
    Friend WithEvents txtnumResfin As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents messaggio As System.Windows.Forms.Label
    Friend WithEvents BtnAvvio As System.Windows.Forms.Button
    Friend WithEvents LblDomanda As System.Windows.Forms.Label
    Friend WithEvents lblErrore As System.Windows.Forms.Label
    Friend WithEvents btnDomande As System.Windows.Forms.Button
    Friend WithEvents REST3BIS As System.Windows.Forms.TextBox
    Friend WithEvents TXTNUMRFINA As System.Windows.Forms.TextBox
    Friend WithEvents lblAiuto As System.Windows.Forms.Label
    Friend WithEvents lblAiuto2 As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents btnEsegua As System.Windows.Forms.Button
    Friend WithEvents LBT2 As System.Windows.Forms.Label
    Friend WithEvents LBT9 As System.Windows.Forms.Label
    Friend WithEvents LBT4 As System.Windows.Forms.Label
    Friend WithEvents LBT5 As System.Windows.Forms.Label
    Friend WithEvents LBT6 As System.Windows.Forms.Label
    Friend WithEvents LBT7 As System.Windows.Forms.Label
    Friend WithEvents LBT8 As System.Windows.Forms.Label
    Friend WithEvents LBT3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents btnPERSONALE As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LblDivisione As System.Windows.Forms.Label

End Class
