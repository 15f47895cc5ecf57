Partial Class frmLogarithmus
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogarithmus))
        Me.txtIX1 = New System.Windows.Forms.ComboBox()
        Me.lblErgebnis = New System.Windows.Forms.TextBox()
        Me.cbFunktionen = New System.Windows.Forms.ComboBox()
        Me.btAlleZ = New System.Windows.Forms.Button()
        Me.btCFkt = New System.Windows.Forms.Button()
        Me.txtStrich = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtIntervall = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btPid6 = New System.Windows.Forms.Button()
        Me.btVarB = New System.Windows.Forms.Button()
        Me.btVarA = New System.Windows.Forms.Button()
        Me.btVarD = New System.Windows.Forms.Button()
        Me.btVarC = New System.Windows.Forms.Button()
        Me.btVarG = New System.Windows.Forms.Button()
        Me.btVarF = New System.Windows.Forms.Button()
        Me.btGleich = New System.Windows.Forms.Button()
        Me.btC = New System.Windows.Forms.Button()
        Me.btCFKTStore = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtF = New System.Windows.Forms.TextBox()
        Me.rbX = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btCX = New System.Windows.Forms.Button()
        Me.txtPF = New System.Windows.Forms.TextBox()
        Me.btCF = New System.Windows.Forms.Button()
        Me.txtPC = New System.Windows.Forms.TextBox()
        Me.btCC = New System.Windows.Forms.Button()
        Me.txtPA = New System.Windows.Forms.TextBox()
        Me.btCA = New System.Windows.Forms.Button()
        Me.txtPG = New System.Windows.Forms.TextBox()
        Me.btCG = New System.Windows.Forms.Button()
        Me.txtPD = New System.Windows.Forms.TextBox()
        Me.btCD = New System.Windows.Forms.Button()
        Me.txtPB = New System.Windows.Forms.TextBox()
        Me.btR2G = New System.Windows.Forms.Button()
        Me.btG2R = New System.Windows.Forms.Button()
        Me.btPM = New System.Windows.Forms.Button()
        Me.btCB = New System.Windows.Forms.Button()
        Me.btFKTStore = New System.Windows.Forms.Button()
        Me.btHilfe = New System.Windows.Forms.Button()
        Me.btCF6 = New System.Windows.Forms.Button()
        Me.btF6 = New System.Windows.Forms.Button()
        Me.txtFKT6 = New System.Windows.Forms.TextBox()
        Me.lblF6 = New System.Windows.Forms.Label()
        Me.btCF5 = New System.Windows.Forms.Button()
        Me.btF5 = New System.Windows.Forms.Button()
        Me.txtFKT5 = New System.Windows.Forms.TextBox()
        Me.lblF5 = New System.Windows.Forms.Label()
        Me.btCF4 = New System.Windows.Forms.Button()
        Me.btF4 = New System.Windows.Forms.Button()
        Me.txtFKT4 = New System.Windows.Forms.TextBox()
        Me.lblF4 = New System.Windows.Forms.Label()
        Me.btCF3 = New System.Windows.Forms.Button()
        Me.btF3 = New System.Windows.Forms.Button()
        Me.txtFKT3 = New System.Windows.Forms.TextBox()
        Me.lblF3 = New System.Windows.Forms.Label()
        Me.btCF2 = New System.Windows.Forms.Button()
        Me.btF2 = New System.Windows.Forms.Button()
        Me.txtFKT2 = New System.Windows.Forms.TextBox()
        Me.lblF2 = New System.Windows.Forms.Label()
        Me.btCF1 = New System.Windows.Forms.Button()
        Me.btF1 = New System.Windows.Forms.Button()
        Me.txtFKT1 = New System.Windows.Forms.TextBox()
        Me.lblF1 = New System.Windows.Forms.Label()
        Me.txtYA = New System.Windows.Forms.ComboBox()
        Me.txtXA = New System.Windows.Forms.ComboBox()
        Me.btHilfslinien = New System.Windows.Forms.Button()
        Me.txtIY1 = New System.Windows.Forms.ComboBox()
        Me.lblFHA = New System.Windows.Forms.Label()
        Me.lblHGF = New System.Windows.Forms.Label()
        Me.cbAHC = New System.Windows.Forms.Button()
        Me.cbBackC = New System.Windows.Forms.Button()
        Me.lblBG = New System.Windows.Forms.PictureBox()
        Me.rbF = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.rbC = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.rbA = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.rbG = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.rbD = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.rbB = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btPid4 = New System.Windows.Forms.Button()
        Me.bt2Pi = New System.Windows.Forms.Button()
        Me.btPiPi = New System.Windows.Forms.Button()
        Me.btPid3 = New System.Windows.Forms.Button()
        Me.btPid2 = New System.Windows.Forms.Button()
        Me.bt2E = New System.Windows.Forms.Button()
        Me.btEE = New System.Windows.Forms.Button()
        Me.bt99 = New System.Windows.Forms.Button()
        Me.bt88 = New System.Windows.Forms.Button()
        Me.bt77 = New System.Windows.Forms.Button()
        Me.bt66 = New System.Windows.Forms.Button()
        Me.bt55 = New System.Windows.Forms.Button()
        Me.bt44 = New System.Windows.Forms.Button()
        Me.bt33 = New System.Windows.Forms.Button()
        Me.bt22 = New System.Windows.Forms.Button()
        Me.bt11 = New System.Windows.Forms.Button()
        Me.btKomKom = New System.Windows.Forms.Button()
        Me.bt00 = New System.Windows.Forms.Button()
        Me.btPI = New System.Windows.Forms.Button()
        Me.btE = New System.Windows.Forms.Button()
        Me.btINT = New System.Windows.Forms.Button()
        Me.btFIX = New System.Windows.Forms.Button()
        Me.btBS = New System.Windows.Forms.Button()
        Me.btATN = New System.Windows.Forms.Button()
        Me.btSGN = New System.Windows.Forms.Button()
        Me.btSIN = New System.Windows.Forms.Button()
        Me.btCOS = New System.Windows.Forms.Button()
        Me.btTAN = New System.Windows.Forms.Button()
        Me.btABS = New System.Windows.Forms.Button()
        Me.btKZ = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btKA = New System.Windows.Forms.Button()
        Me.btSQR = New System.Windows.Forms.Button()
        Me.btMal = New System.Windows.Forms.Button()
        Me.btPlus = New System.Windows.Forms.Button()
        Me.btLOG = New System.Windows.Forms.Button()
        Me.btDurch = New System.Windows.Forms.Button()
        Me.btMinus = New System.Windows.Forms.Button()
        Me.btEXP = New System.Windows.Forms.Button()
        Me.btHoch = New System.Windows.Forms.Button()
        Me.btVarX = New System.Windows.Forms.Button()
        Me.bt9 = New System.Windows.Forms.Button()
        Me.bt8 = New System.Windows.Forms.Button()
        Me.bt7 = New System.Windows.Forms.Button()
        Me.bt6 = New System.Windows.Forms.Button()
        Me.bt5 = New System.Windows.Forms.Button()
        Me.bt4 = New System.Windows.Forms.Button()
        Me.bt3 = New System.Windows.Forms.Button()
        Me.bt2 = New System.Windows.Forms.Button()
        Me.bt1 = New System.Windows.Forms.Button()
        Me.btKom = New System.Windows.Forms.Button()
        Me.bt0 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btHelp = New System.Windows.Forms.Button()
        Me.obF6 = New System.Windows.Forms.RadioButton()
        Me.obF5 = New System.Windows.Forms.RadioButton()
        Me.obF4 = New System.Windows.Forms.RadioButton()
        Me.obF3 = New System.Windows.Forms.RadioButton()
        Me.obF2 = New System.Windows.Forms.RadioButton()
        Me.obF1 = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblPo = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblXmin = New System.Windows.Forms.Label()
        Me.lblXmax = New System.Windows.Forms.Label()
        Me.lblXhalb = New System.Windows.Forms.Label()
        Me.lblYmin = New System.Windows.Forms.Label()
        Me.lblYmax = New System.Windows.Forms.Label()
        Me.lblYhalb = New System.Windows.Forms.Label()
        Me.lblY23 = New System.Windows.Forms.Label()
        Me.lblY13 = New System.Windows.Forms.Label()
        Me.lblX13 = New System.Windows.Forms.Label()
        Me.lblX23 = New System.Windows.Forms.Label()
        Me.lblY0 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblWarten = New System.Windows.Forms.Label()
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtIX1
        '
        Me.txtIX1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIX1.FormattingEnabled = True
        Me.txtIX1.Items.AddRange(New Object() {"0  -  0,01     lin", "0  -  0,1     lin", "0  -  1     lin", "0  -  10     lin", "0  -  100     lin", "0  -  1000     lin", "0,001  -  0,01     log", "0,01  -  0,1     log", "0,1   -  1     log", "1  - 10     log", "10  - 100     log", "100  -  1000     log", "0,001  -  0,01  -  0,1     log", "0,01  -  0,1  -  1     log", "0,1  -  1  -  10     log", "1  -  10  -  100     log", "10  -  100  -  1000     log", "0,001 - 0,01 - 0,1  - 1    log", "0,01 - 0,1 - 1  - 10     log", "0,1 - 1 - 10 - 100     log", "1 - 10 - 100 - 1000     log"})
        Me.txtIX1.Location = New System.Drawing.Point(151, 42)
        Me.txtIX1.Name = "txtIX1"
        Me.txtIX1.Size = New System.Drawing.Size(155, 22)
        Me.txtIX1.TabIndex = 335
        Me.txtIX1.Text = "0,1  -  1  -  10          log"
        Me.ToolTip1.SetToolTip(Me.txtIX1, "Teilung in x-Richtung")
        '
        'lblErgebnis
        '
        Me.lblErgebnis.BackColor = System.Drawing.Color.Silver
        Me.lblErgebnis.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErgebnis.Location = New System.Drawing.Point(547, 329)
        Me.lblErgebnis.Name = "lblErgebnis"
        Me.lblErgebnis.Size = New System.Drawing.Size(178, 20)
        Me.lblErgebnis.TabIndex = 472
        Me.ToolTip1.SetToolTip(Me.lblErgebnis, "Ergebniszeile. Doppelklick überträgt den Inhalt in das X-Feld")
        '
        'cbFunktionen
        '
        Me.cbFunktionen.BackColor = System.Drawing.Color.Silver
        Me.cbFunktionen.FormattingEnabled = True
        Me.cbFunktionen.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0,5", "0,25", "0,1", "0,01", "0,001", "0,0001", "2Pi", "1Pi", "Pi/2", "Pi/3", "Pi/4", "Pi/6"})
        Me.cbFunktionen.Location = New System.Drawing.Point(547, 303)
        Me.cbFunktionen.Name = "cbFunktionen"
        Me.cbFunktionen.Size = New System.Drawing.Size(371, 21)
        Me.cbFunktionen.TabIndex = 474
        Me.ToolTip1.SetToolTip(Me.cbFunktionen, "Auswahlfenster für gespeicherte Funktionen")
        '
        'btAlleZ
        '
        Me.btAlleZ.BackColor = System.Drawing.Color.Aqua
        Me.btAlleZ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAlleZ.Location = New System.Drawing.Point(347, 5)
        Me.btAlleZ.Name = "btAlleZ"
        Me.btAlleZ.Size = New System.Drawing.Size(34, 34)
        Me.btAlleZ.TabIndex = 490
        Me.btAlleZ.Text = "aZ"
        Me.ToolTip1.SetToolTip(Me.btAlleZ, "Zeichnet alle Funktionen neu")
        Me.btAlleZ.UseVisualStyleBackColor = False
        '
        'btCFkt
        '
        Me.btCFkt.BackColor = System.Drawing.Color.Red
        Me.btCFkt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCFkt.Location = New System.Drawing.Point(435, 5)
        Me.btCFkt.Name = "btCFkt"
        Me.btCFkt.Size = New System.Drawing.Size(34, 34)
        Me.btCFkt.TabIndex = 489
        Me.btCFkt.Text = "CF"
        Me.ToolTip1.SetToolTip(Me.btCFkt, "Löscht alle Funktionsbilder")
        Me.btCFkt.UseVisualStyleBackColor = False
        '
        'txtStrich
        '
        Me.txtStrich.FormattingEnabled = True
        Me.txtStrich.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.txtStrich.Location = New System.Drawing.Point(843, 25)
        Me.txtStrich.Name = "txtStrich"
        Me.txtStrich.Size = New System.Drawing.Size(38, 21)
        Me.txtStrich.TabIndex = 486
        Me.txtStrich.Text = "2"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(759, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 22)
        Me.Label21.TabIndex = 488
        Me.Label21.Text = "Strichstärke:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIntervall
        '
        Me.txtIntervall.FormattingEnabled = True
        Me.txtIntervall.Items.AddRange(New Object() {"500", "1000", "2000", "3000", "4000", "5000"})
        Me.txtIntervall.Location = New System.Drawing.Point(696, 25)
        Me.txtIntervall.Name = "txtIntervall"
        Me.txtIntervall.Size = New System.Drawing.Size(51, 21)
        Me.txtIntervall.TabIndex = 485
        Me.txtIntervall.Text = "1000"
        Me.txtIntervall.Visible = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(629, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 22)
        Me.Label20.TabIndex = 487
        Me.Label20.Text = "Intervalle:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Visible = False
        '
        'btPid6
        '
        Me.btPid6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid6.Location = New System.Drawing.Point(922, 458)
        Me.btPid6.Name = "btPid6"
        Me.btPid6.Size = New System.Drawing.Size(36, 22)
        Me.btPid6.TabIndex = 442
        Me.btPid6.Text = "Pi/6"
        Me.btPid6.UseVisualStyleBackColor = False
        '
        'btVarB
        '
        Me.btVarB.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarB.Location = New System.Drawing.Point(760, 436)
        Me.btVarB.Name = "btVarB"
        Me.btVarB.Size = New System.Drawing.Size(22, 22)
        Me.btVarB.TabIndex = 484
        Me.btVarB.Text = "B"
        Me.btVarB.UseVisualStyleBackColor = False
        '
        'btVarA
        '
        Me.btVarA.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarA.Location = New System.Drawing.Point(738, 436)
        Me.btVarA.Name = "btVarA"
        Me.btVarA.Size = New System.Drawing.Size(22, 22)
        Me.btVarA.TabIndex = 483
        Me.btVarA.Text = "A"
        Me.btVarA.UseVisualStyleBackColor = False
        '
        'btVarD
        '
        Me.btVarD.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarD.Location = New System.Drawing.Point(760, 458)
        Me.btVarD.Name = "btVarD"
        Me.btVarD.Size = New System.Drawing.Size(22, 22)
        Me.btVarD.TabIndex = 482
        Me.btVarD.Text = "D"
        Me.btVarD.UseVisualStyleBackColor = False
        '
        'btVarC
        '
        Me.btVarC.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarC.Location = New System.Drawing.Point(738, 458)
        Me.btVarC.Name = "btVarC"
        Me.btVarC.Size = New System.Drawing.Size(22, 22)
        Me.btVarC.TabIndex = 481
        Me.btVarC.Text = "C"
        Me.btVarC.UseVisualStyleBackColor = False
        '
        'btVarG
        '
        Me.btVarG.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarG.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarG.Location = New System.Drawing.Point(738, 502)
        Me.btVarG.Name = "btVarG"
        Me.btVarG.Size = New System.Drawing.Size(22, 22)
        Me.btVarG.TabIndex = 480
        Me.btVarG.Text = "G"
        Me.btVarG.UseVisualStyleBackColor = False
        '
        'btVarF
        '
        Me.btVarF.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarF.Location = New System.Drawing.Point(738, 480)
        Me.btVarF.Name = "btVarF"
        Me.btVarF.Size = New System.Drawing.Size(22, 22)
        Me.btVarF.TabIndex = 479
        Me.btVarF.Tag = ""
        Me.btVarF.Text = "F"
        Me.btVarF.UseVisualStyleBackColor = False
        '
        'btGleich
        '
        Me.btGleich.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btGleich.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGleich.Location = New System.Drawing.Point(760, 480)
        Me.btGleich.Name = "btGleich"
        Me.btGleich.Size = New System.Drawing.Size(59, 44)
        Me.btGleich.TabIndex = 478
        Me.btGleich.Text = "="
        Me.btGleich.UseVisualStyleBackColor = False
        '
        'btC
        '
        Me.btC.BackColor = System.Drawing.Color.Red
        Me.btC.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btC.Location = New System.Drawing.Point(782, 436)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(38, 44)
        Me.btC.TabIndex = 477
        Me.btC.Text = "C"
        Me.btC.UseVisualStyleBackColor = False
        '
        'btCFKTStore
        '
        Me.btCFKTStore.BackColor = System.Drawing.Color.Fuchsia
        Me.btCFKTStore.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCFKTStore.Location = New System.Drawing.Point(921, 299)
        Me.btCFKTStore.Name = "btCFKTStore"
        Me.btCFKTStore.Size = New System.Drawing.Size(37, 28)
        Me.btCFKTStore.TabIndex = 476
        Me.btCFKTStore.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCFKTStore, "Löscht die aktuell ausgewählte Funktion")
        Me.btCFKTStore.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(474, 300)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(75, 28)
        Me.Label19.TabIndex = 475
        Me.Label19.Text = "Gespeicherte Funktionen:"
        '
        'txtF
        '
        Me.txtF.BackColor = System.Drawing.Color.Silver
        Me.txtF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF.Location = New System.Drawing.Point(476, 351)
        Me.txtF.Multiline = True
        Me.txtF.Name = "txtF"
        Me.txtF.Size = New System.Drawing.Size(249, 84)
        Me.txtF.TabIndex = 471
        Me.ToolTip1.SetToolTip(Me.txtF, "Bearbeitungsfenster. Doppelklick überträgt den Text in das aktivierte Funktionsfe" & _
        "ld")
        '
        'rbX
        '
        Me.rbX.AutoSize = True
        Me.rbX.Location = New System.Drawing.Point(729, 392)
        Me.rbX.Name = "rbX"
        Me.rbX.Size = New System.Drawing.Size(14, 13)
        Me.rbX.TabIndex = 470
        Me.rbX.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(741, 392)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 14)
        Me.Label17.TabIndex = 469
        Me.Label17.Text = "X="
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.Silver
        Me.txtX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(762, 389)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(176, 20)
        Me.txtX.TabIndex = 468
        Me.ToolTip1.SetToolTip(Me.txtX, "Variable X")
        '
        'btCX
        '
        Me.btCX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCX.Location = New System.Drawing.Point(938, 389)
        Me.btCX.Name = "btCX"
        Me.btCX.Size = New System.Drawing.Size(20, 20)
        Me.btCX.TabIndex = 467
        Me.btCX.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCX, "Löscht den Wert X ")
        Me.btCX.UseVisualStyleBackColor = False
        '
        'txtPF
        '
        Me.txtPF.BackColor = System.Drawing.Color.Silver
        Me.txtPF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPF.Location = New System.Drawing.Point(762, 369)
        Me.txtPF.Name = "txtPF"
        Me.txtPF.Size = New System.Drawing.Size(58, 20)
        Me.txtPF.TabIndex = 464
        Me.ToolTip1.SetToolTip(Me.txtPF, "Parameter F")
        '
        'btCF
        '
        Me.btCF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF.Location = New System.Drawing.Point(820, 369)
        Me.btCF.Name = "btCF"
        Me.btCF.Size = New System.Drawing.Size(20, 20)
        Me.btCF.TabIndex = 463
        Me.btCF.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF, "Löscht den Parameter F")
        Me.btCF.UseVisualStyleBackColor = False
        '
        'txtPC
        '
        Me.txtPC.BackColor = System.Drawing.Color.Silver
        Me.txtPC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPC.Location = New System.Drawing.Point(762, 349)
        Me.txtPC.Name = "txtPC"
        Me.txtPC.Size = New System.Drawing.Size(58, 20)
        Me.txtPC.TabIndex = 460
        Me.ToolTip1.SetToolTip(Me.txtPC, "Parameter C")
        '
        'btCC
        '
        Me.btCC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCC.Location = New System.Drawing.Point(820, 349)
        Me.btCC.Name = "btCC"
        Me.btCC.Size = New System.Drawing.Size(20, 20)
        Me.btCC.TabIndex = 459
        Me.btCC.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCC, "Löscht den Parameter C")
        Me.btCC.UseVisualStyleBackColor = False
        '
        'txtPA
        '
        Me.txtPA.BackColor = System.Drawing.Color.Silver
        Me.txtPA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPA.Location = New System.Drawing.Point(762, 329)
        Me.txtPA.Name = "txtPA"
        Me.txtPA.Size = New System.Drawing.Size(58, 20)
        Me.txtPA.TabIndex = 456
        Me.ToolTip1.SetToolTip(Me.txtPA, "Parameter A")
        '
        'btCA
        '
        Me.btCA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCA.Location = New System.Drawing.Point(820, 329)
        Me.btCA.Name = "btCA"
        Me.btCA.Size = New System.Drawing.Size(20, 20)
        Me.btCA.TabIndex = 455
        Me.btCA.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCA, "Löscht den Parameter A")
        Me.btCA.UseVisualStyleBackColor = False
        '
        'txtPG
        '
        Me.txtPG.BackColor = System.Drawing.Color.Silver
        Me.txtPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPG.Location = New System.Drawing.Point(880, 369)
        Me.txtPG.Name = "txtPG"
        Me.txtPG.Size = New System.Drawing.Size(58, 20)
        Me.txtPG.TabIndex = 452
        Me.ToolTip1.SetToolTip(Me.txtPG, "Parameter G")
        '
        'btCG
        '
        Me.btCG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCG.Location = New System.Drawing.Point(938, 369)
        Me.btCG.Name = "btCG"
        Me.btCG.Size = New System.Drawing.Size(20, 20)
        Me.btCG.TabIndex = 451
        Me.btCG.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCG, "Löscht den Parameter G")
        Me.btCG.UseVisualStyleBackColor = False
        '
        'txtPD
        '
        Me.txtPD.BackColor = System.Drawing.Color.Silver
        Me.txtPD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPD.Location = New System.Drawing.Point(880, 349)
        Me.txtPD.Name = "txtPD"
        Me.txtPD.Size = New System.Drawing.Size(58, 20)
        Me.txtPD.TabIndex = 448
        Me.ToolTip1.SetToolTip(Me.txtPD, "Parameter D")
        '
        'btCD
        '
        Me.btCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCD.Location = New System.Drawing.Point(938, 349)
        Me.btCD.Name = "btCD"
        Me.btCD.Size = New System.Drawing.Size(20, 20)
        Me.btCD.TabIndex = 447
        Me.btCD.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCD, "Löscht den Parameter D")
        Me.btCD.UseVisualStyleBackColor = False
        '
        'txtPB
        '
        Me.txtPB.BackColor = System.Drawing.Color.Silver
        Me.txtPB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPB.Location = New System.Drawing.Point(880, 329)
        Me.txtPB.Name = "txtPB"
        Me.txtPB.Size = New System.Drawing.Size(58, 20)
        Me.txtPB.TabIndex = 444
        Me.ToolTip1.SetToolTip(Me.txtPB, "Parameter B")
        '
        'btR2G
        '
        Me.btR2G.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btR2G.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btR2G.Location = New System.Drawing.Point(886, 480)
        Me.btR2G.Name = "btR2G"
        Me.btR2G.Size = New System.Drawing.Size(72, 22)
        Me.btR2G.TabIndex = 436
        Me.btR2G.Text = "rad to °"
        Me.ToolTip1.SetToolTip(Me.btR2G, "Wanset Bogenmaß in Gradmaß")
        Me.btR2G.UseVisualStyleBackColor = False
        '
        'btG2R
        '
        Me.btG2R.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btG2R.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btG2R.Location = New System.Drawing.Point(886, 502)
        Me.btG2R.Name = "btG2R"
        Me.btG2R.Size = New System.Drawing.Size(72, 22)
        Me.btG2R.TabIndex = 434
        Me.btG2R.Text = "° to rad"
        Me.ToolTip1.SetToolTip(Me.btG2R, "Wandelt Gradmaß in Bogenmaß")
        Me.btG2R.UseVisualStyleBackColor = False
        '
        'btPM
        '
        Me.btPM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btPM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPM.Location = New System.Drawing.Point(820, 480)
        Me.btPM.Name = "btPM"
        Me.btPM.Size = New System.Drawing.Size(22, 22)
        Me.btPM.TabIndex = 422
        Me.btPM.Text = "±"
        Me.ToolTip1.SetToolTip(Me.btPM, "Vorzeichenwechsel")
        Me.btPM.UseVisualStyleBackColor = False
        '
        'btCB
        '
        Me.btCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCB.Location = New System.Drawing.Point(938, 329)
        Me.btCB.Name = "btCB"
        Me.btCB.Size = New System.Drawing.Size(20, 20)
        Me.btCB.TabIndex = 421
        Me.btCB.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCB, "Löscht den Parameter B")
        Me.btCB.UseVisualStyleBackColor = False
        '
        'btFKTStore
        '
        Me.btFKTStore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btFKTStore.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFKTStore.Location = New System.Drawing.Point(738, 414)
        Me.btFKTStore.Name = "btFKTStore"
        Me.btFKTStore.Size = New System.Drawing.Size(82, 22)
        Me.btFKTStore.TabIndex = 418
        Me.btFKTStore.Text = "Speichern"
        Me.ToolTip1.SetToolTip(Me.btFKTStore, "Speichert die Funktion im Feld links")
        Me.btFKTStore.UseVisualStyleBackColor = False
        '
        'btHilfe
        '
        Me.btHilfe.BackColor = System.Drawing.Color.Silver
        Me.btHilfe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHilfe.Location = New System.Drawing.Point(476, 502)
        Me.btHilfe.Name = "btHilfe"
        Me.btHilfe.Size = New System.Drawing.Size(22, 22)
        Me.btHilfe.TabIndex = 386
        Me.btHilfe.Text = "?"
        Me.ToolTip1.SetToolTip(Me.btHilfe, "Ruft die interne Hilfe auf")
        Me.btHilfe.UseVisualStyleBackColor = False
        '
        'btCF6
        '
        Me.btCF6.BackColor = System.Drawing.Color.Red
        Me.btCF6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF6.Location = New System.Drawing.Point(921, 257)
        Me.btCF6.Name = "btCF6"
        Me.btCF6.Size = New System.Drawing.Size(37, 40)
        Me.btCF6.TabIndex = 383
        Me.btCF6.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF6, "Löscht den 6. Funktionsstring")
        Me.btCF6.UseVisualStyleBackColor = False
        '
        'btF6
        '
        Me.btF6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF6.Location = New System.Drawing.Point(884, 257)
        Me.btF6.Name = "btF6"
        Me.btF6.Size = New System.Drawing.Size(34, 40)
        Me.btF6.TabIndex = 382
        Me.btF6.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF6, "Zeichnet die 6. Funktion")
        Me.btF6.UseVisualStyleBackColor = False
        '
        'txtFKT6
        '
        Me.txtFKT6.BackColor = System.Drawing.Color.Silver
        Me.txtFKT6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT6.Location = New System.Drawing.Point(518, 257)
        Me.txtFKT6.Multiline = True
        Me.txtFKT6.Name = "txtFKT6"
        Me.txtFKT6.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT6.TabIndex = 381
        Me.ToolTip1.SetToolTip(Me.txtFKT6, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF6
        '
        Me.lblF6.BackColor = System.Drawing.Color.Fuchsia
        Me.lblF6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF6.ForeColor = System.Drawing.Color.Black
        Me.lblF6.Location = New System.Drawing.Point(502, 257)
        Me.lblF6.Name = "lblF6"
        Me.lblF6.Size = New System.Drawing.Size(10, 40)
        Me.lblF6.TabIndex = 379
        Me.ToolTip1.SetToolTip(Me.lblF6, "Farbe der 6. Funktion")
        '
        'btCF5
        '
        Me.btCF5.BackColor = System.Drawing.Color.Red
        Me.btCF5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF5.Location = New System.Drawing.Point(921, 215)
        Me.btCF5.Name = "btCF5"
        Me.btCF5.Size = New System.Drawing.Size(37, 40)
        Me.btCF5.TabIndex = 378
        Me.btCF5.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF5, "Löscht den 5. Funktionsstring")
        Me.btCF5.UseVisualStyleBackColor = False
        '
        'btF5
        '
        Me.btF5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF5.Location = New System.Drawing.Point(884, 215)
        Me.btF5.Name = "btF5"
        Me.btF5.Size = New System.Drawing.Size(34, 40)
        Me.btF5.TabIndex = 377
        Me.btF5.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF5, "Zeichnet die5. Funktion")
        Me.btF5.UseVisualStyleBackColor = False
        '
        'txtFKT5
        '
        Me.txtFKT5.BackColor = System.Drawing.Color.Silver
        Me.txtFKT5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT5.Location = New System.Drawing.Point(518, 215)
        Me.txtFKT5.Multiline = True
        Me.txtFKT5.Name = "txtFKT5"
        Me.txtFKT5.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT5.TabIndex = 376
        Me.ToolTip1.SetToolTip(Me.txtFKT5, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF5
        '
        Me.lblF5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblF5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF5.ForeColor = System.Drawing.Color.Black
        Me.lblF5.Location = New System.Drawing.Point(502, 215)
        Me.lblF5.Name = "lblF5"
        Me.lblF5.Size = New System.Drawing.Size(10, 40)
        Me.lblF5.TabIndex = 374
        Me.ToolTip1.SetToolTip(Me.lblF5, "Farbe der 5. Funktion")
        '
        'btCF4
        '
        Me.btCF4.BackColor = System.Drawing.Color.Red
        Me.btCF4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF4.Location = New System.Drawing.Point(921, 173)
        Me.btCF4.Name = "btCF4"
        Me.btCF4.Size = New System.Drawing.Size(37, 40)
        Me.btCF4.TabIndex = 373
        Me.btCF4.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF4, "Löscht den 4. Funktionsstring")
        Me.btCF4.UseVisualStyleBackColor = False
        '
        'btF4
        '
        Me.btF4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF4.Location = New System.Drawing.Point(884, 173)
        Me.btF4.Name = "btF4"
        Me.btF4.Size = New System.Drawing.Size(34, 40)
        Me.btF4.TabIndex = 372
        Me.btF4.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF4, "Zeichnet die 4. Funktion")
        Me.btF4.UseVisualStyleBackColor = False
        '
        'txtFKT4
        '
        Me.txtFKT4.BackColor = System.Drawing.Color.Silver
        Me.txtFKT4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT4.Location = New System.Drawing.Point(518, 173)
        Me.txtFKT4.Multiline = True
        Me.txtFKT4.Name = "txtFKT4"
        Me.txtFKT4.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT4.TabIndex = 371
        Me.ToolTip1.SetToolTip(Me.txtFKT4, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF4
        '
        Me.lblF4.BackColor = System.Drawing.Color.Yellow
        Me.lblF4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF4.ForeColor = System.Drawing.Color.Black
        Me.lblF4.Location = New System.Drawing.Point(502, 173)
        Me.lblF4.Name = "lblF4"
        Me.lblF4.Size = New System.Drawing.Size(10, 40)
        Me.lblF4.TabIndex = 369
        Me.ToolTip1.SetToolTip(Me.lblF4, "Farbe der 4. Funktion")
        '
        'btCF3
        '
        Me.btCF3.BackColor = System.Drawing.Color.Red
        Me.btCF3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF3.Location = New System.Drawing.Point(921, 131)
        Me.btCF3.Name = "btCF3"
        Me.btCF3.Size = New System.Drawing.Size(37, 40)
        Me.btCF3.TabIndex = 368
        Me.btCF3.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF3, "Löscht den 3. Funktionsstring")
        Me.btCF3.UseVisualStyleBackColor = False
        '
        'btF3
        '
        Me.btF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF3.Location = New System.Drawing.Point(884, 131)
        Me.btF3.Name = "btF3"
        Me.btF3.Size = New System.Drawing.Size(34, 40)
        Me.btF3.TabIndex = 367
        Me.btF3.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF3, "Zeichnet die 3. Funktion")
        Me.btF3.UseVisualStyleBackColor = False
        '
        'txtFKT3
        '
        Me.txtFKT3.BackColor = System.Drawing.Color.Silver
        Me.txtFKT3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT3.Location = New System.Drawing.Point(518, 131)
        Me.txtFKT3.Multiline = True
        Me.txtFKT3.Name = "txtFKT3"
        Me.txtFKT3.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT3.TabIndex = 366
        Me.ToolTip1.SetToolTip(Me.txtFKT3, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF3
        '
        Me.lblF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF3.ForeColor = System.Drawing.Color.Black
        Me.lblF3.Location = New System.Drawing.Point(502, 131)
        Me.lblF3.Name = "lblF3"
        Me.lblF3.Size = New System.Drawing.Size(10, 40)
        Me.lblF3.TabIndex = 364
        Me.ToolTip1.SetToolTip(Me.lblF3, "Farbe der 3. Funktion")
        '
        'btCF2
        '
        Me.btCF2.BackColor = System.Drawing.Color.Red
        Me.btCF2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF2.Location = New System.Drawing.Point(921, 89)
        Me.btCF2.Name = "btCF2"
        Me.btCF2.Size = New System.Drawing.Size(37, 40)
        Me.btCF2.TabIndex = 363
        Me.btCF2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF2, "Löscht den 2. Funktionsstring")
        Me.btCF2.UseVisualStyleBackColor = False
        '
        'btF2
        '
        Me.btF2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF2.Location = New System.Drawing.Point(884, 89)
        Me.btF2.Name = "btF2"
        Me.btF2.Size = New System.Drawing.Size(34, 40)
        Me.btF2.TabIndex = 362
        Me.btF2.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF2, "Zeichnet die 2. Funktion")
        Me.btF2.UseVisualStyleBackColor = False
        '
        'txtFKT2
        '
        Me.txtFKT2.BackColor = System.Drawing.Color.Silver
        Me.txtFKT2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT2.Location = New System.Drawing.Point(518, 89)
        Me.txtFKT2.Multiline = True
        Me.txtFKT2.Name = "txtFKT2"
        Me.txtFKT2.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT2.TabIndex = 361
        Me.ToolTip1.SetToolTip(Me.txtFKT2, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF2
        '
        Me.lblF2.BackColor = System.Drawing.Color.Blue
        Me.lblF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF2.ForeColor = System.Drawing.Color.Black
        Me.lblF2.Location = New System.Drawing.Point(502, 89)
        Me.lblF2.Name = "lblF2"
        Me.lblF2.Size = New System.Drawing.Size(10, 40)
        Me.lblF2.TabIndex = 359
        Me.ToolTip1.SetToolTip(Me.lblF2, "Farbe der 2. Funktion")
        '
        'btCF1
        '
        Me.btCF1.BackColor = System.Drawing.Color.Red
        Me.btCF1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF1.Location = New System.Drawing.Point(921, 47)
        Me.btCF1.Name = "btCF1"
        Me.btCF1.Size = New System.Drawing.Size(37, 40)
        Me.btCF1.TabIndex = 358
        Me.btCF1.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF1, "Löscht den 1. Funktionsstring")
        Me.btCF1.UseVisualStyleBackColor = False
        '
        'btF1
        '
        Me.btF1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF1.Location = New System.Drawing.Point(884, 47)
        Me.btF1.Name = "btF1"
        Me.btF1.Size = New System.Drawing.Size(34, 40)
        Me.btF1.TabIndex = 357
        Me.btF1.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF1, "Zeichnet die 1. Funktion")
        Me.btF1.UseVisualStyleBackColor = False
        '
        'txtFKT1
        '
        Me.txtFKT1.BackColor = System.Drawing.Color.Silver
        Me.txtFKT1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT1.Location = New System.Drawing.Point(518, 47)
        Me.txtFKT1.Multiline = True
        Me.txtFKT1.Name = "txtFKT1"
        Me.txtFKT1.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT1.TabIndex = 356
        Me.txtFKT1.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtFKT1, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF1
        '
        Me.lblF1.BackColor = System.Drawing.Color.Red
        Me.lblF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF1.ForeColor = System.Drawing.Color.Black
        Me.lblF1.Location = New System.Drawing.Point(502, 47)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Size = New System.Drawing.Size(10, 40)
        Me.lblF1.TabIndex = 351
        Me.ToolTip1.SetToolTip(Me.lblF1, "Farbe der 1. Funktion")
        '
        'txtYA
        '
        Me.txtYA.FormattingEnabled = True
        Me.txtYA.Items.AddRange(New Object() {"1", "2", "5", "10"})
        Me.txtYA.Location = New System.Drawing.Point(427, 65)
        Me.txtYA.Name = "txtYA"
        Me.txtYA.Size = New System.Drawing.Size(42, 21)
        Me.txtYA.TabIndex = 346
        Me.txtYA.Text = "1"
        Me.ToolTip1.SetToolTip(Me.txtYA, "Abstand der Hilfslinien in y-Richtung")
        '
        'txtXA
        '
        Me.txtXA.FormattingEnabled = True
        Me.txtXA.Items.AddRange(New Object() {"1", "2", "5", "10"})
        Me.txtXA.Location = New System.Drawing.Point(348, 65)
        Me.txtXA.Name = "txtXA"
        Me.txtXA.Size = New System.Drawing.Size(37, 21)
        Me.txtXA.TabIndex = 344
        Me.txtXA.Text = "1"
        Me.ToolTip1.SetToolTip(Me.txtXA, "Abstand der Hilfslinien in x-Richtung")
        '
        'btHilfslinien
        '
        Me.btHilfslinien.Location = New System.Drawing.Point(345, 42)
        Me.btHilfslinien.Name = "btHilfslinien"
        Me.btHilfslinien.Size = New System.Drawing.Size(124, 22)
        Me.btHilfslinien.TabIndex = 342
        Me.btHilfslinien.Text = "Hilfslinien AUS"
        Me.ToolTip1.SetToolTip(Me.btHilfslinien, "Schaltet die Hilfslinien und Achsen ein und aus und löcht die Funktionsbilder")
        Me.btHilfslinien.UseVisualStyleBackColor = True
        '
        'txtIY1
        '
        Me.txtIY1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIY1.FormattingEnabled = True
        Me.txtIY1.Items.AddRange(New Object() {"0  -  1     lin", "0  -  10     lin", "0  -  100     lin", "0  -  1000     lin", "-10  -  +10     lin", "-10  -  +100     lin", "-100  -  +1000     lin", "0,001  -  0,01     log", "0,01  -  0,1     log", "0,1  -  1     log", "1  -  10     log", "10  -  100     log", "100  -  1000     log", "0,001  -  0,01  -  0,1     log", "0,01  -  0,1   - 1     log", "0,1  -  1  -  10     log", "1  -  10  -  100     log", "10  -  100  -  1000     log", "0,001 - 0,01 - 0,1 - 1     log", "0,01 - 0,1 - 1 - 10     log", "0,1 - 1 - 10 - 100     log", "1 - 10 - 100 - 1000     log"})
        Me.txtIY1.Location = New System.Drawing.Point(151, 65)
        Me.txtIY1.Name = "txtIY1"
        Me.txtIY1.Size = New System.Drawing.Size(155, 22)
        Me.txtIY1.TabIndex = 339
        Me.txtIY1.Text = "0,1  -  1  -  10          log"
        Me.ToolTip1.SetToolTip(Me.txtIY1, "Teilung in y-Richtung")
        '
        'lblFHA
        '
        Me.lblFHA.BackColor = System.Drawing.Color.Black
        Me.lblFHA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHA.ForeColor = System.Drawing.Color.Black
        Me.lblFHA.Location = New System.Drawing.Point(294, 5)
        Me.lblFHA.Name = "lblFHA"
        Me.lblFHA.Size = New System.Drawing.Size(12, 34)
        Me.lblFHA.TabIndex = 332
        Me.ToolTip1.SetToolTip(Me.lblFHA, "Farbe der Achsen und Hilfslinienlinien")
        '
        'lblHGF
        '
        Me.lblHGF.BackColor = System.Drawing.Color.White
        Me.lblHGF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHGF.Location = New System.Drawing.Point(152, 5)
        Me.lblHGF.Name = "lblHGF"
        Me.lblHGF.Size = New System.Drawing.Size(12, 34)
        Me.lblHGF.TabIndex = 331
        Me.ToolTip1.SetToolTip(Me.lblHGF, "Hintergrundfarbe der Zeichenfläche")
        '
        'cbAHC
        '
        Me.cbAHC.Location = New System.Drawing.Point(178, 5)
        Me.cbAHC.Name = "cbAHC"
        Me.cbAHC.Size = New System.Drawing.Size(114, 34)
        Me.cbAHC.TabIndex = 330
        Me.cbAHC.Text = "Farbe der Achsen und Hilfslinien"
        Me.ToolTip1.SetToolTip(Me.cbAHC, "Farbe der Achsen und Hilfslinien")
        Me.cbAHC.UseVisualStyleBackColor = True
        '
        'cbBackC
        '
        Me.cbBackC.Location = New System.Drawing.Point(43, 5)
        Me.cbBackC.Name = "cbBackC"
        Me.cbBackC.Size = New System.Drawing.Size(107, 34)
        Me.cbBackC.TabIndex = 329
        Me.cbBackC.Text = "Hintergrundfarbe der Zeichenfläche"
        Me.ToolTip1.SetToolTip(Me.cbBackC, "Hintergrundfarbe der Zeichenfläche")
        Me.cbBackC.UseVisualStyleBackColor = True
        '
        'lblBG
        '
        Me.lblBG.BackColor = System.Drawing.Color.White
        Me.lblBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBG.Location = New System.Drawing.Point(40, 93)
        Me.lblBG.Name = "lblBG"
        Me.lblBG.Size = New System.Drawing.Size(429, 429)
        Me.lblBG.TabIndex = 350
        Me.lblBG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.lblBG, "Linksklick gibt die Koordinaten des angeklickten Punktes zurück. ")
        '
        'rbF
        '
        Me.rbF.AutoSize = True
        Me.rbF.Location = New System.Drawing.Point(729, 373)
        Me.rbF.Name = "rbF"
        Me.rbF.Size = New System.Drawing.Size(14, 13)
        Me.rbF.TabIndex = 466
        Me.rbF.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(741, 372)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 14)
        Me.Label14.TabIndex = 465
        Me.Label14.Text = "F="
        '
        'rbC
        '
        Me.rbC.AutoSize = True
        Me.rbC.Location = New System.Drawing.Point(729, 353)
        Me.rbC.Name = "rbC"
        Me.rbC.Size = New System.Drawing.Size(14, 13)
        Me.rbC.TabIndex = 462
        Me.rbC.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(741, 352)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 14)
        Me.Label15.TabIndex = 461
        Me.Label15.Text = "C="
        '
        'rbA
        '
        Me.rbA.AutoSize = True
        Me.rbA.Location = New System.Drawing.Point(729, 333)
        Me.rbA.Name = "rbA"
        Me.rbA.Size = New System.Drawing.Size(14, 13)
        Me.rbA.TabIndex = 458
        Me.rbA.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(741, 332)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 14)
        Me.Label16.TabIndex = 457
        Me.Label16.Text = "A="
        '
        'rbG
        '
        Me.rbG.AutoSize = True
        Me.rbG.Location = New System.Drawing.Point(845, 373)
        Me.rbG.Name = "rbG"
        Me.rbG.Size = New System.Drawing.Size(14, 13)
        Me.rbG.TabIndex = 454
        Me.rbG.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(861, 372)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 14)
        Me.Label13.TabIndex = 453
        Me.Label13.Text = "G="
        '
        'rbD
        '
        Me.rbD.AutoSize = True
        Me.rbD.Location = New System.Drawing.Point(845, 353)
        Me.rbD.Name = "rbD"
        Me.rbD.Size = New System.Drawing.Size(14, 13)
        Me.rbD.TabIndex = 450
        Me.rbD.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(861, 352)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 14)
        Me.Label12.TabIndex = 449
        Me.Label12.Text = "D="
        '
        'rbB
        '
        Me.rbB.AutoSize = True
        Me.rbB.Location = New System.Drawing.Point(845, 333)
        Me.rbB.Name = "rbB"
        Me.rbB.Size = New System.Drawing.Size(14, 13)
        Me.rbB.TabIndex = 446
        Me.rbB.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(861, 332)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 14)
        Me.Label9.TabIndex = 445
        Me.Label9.Text = "B="
        '
        'btPid4
        '
        Me.btPid4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid4.Location = New System.Drawing.Point(886, 458)
        Me.btPid4.Name = "btPid4"
        Me.btPid4.Size = New System.Drawing.Size(36, 22)
        Me.btPid4.TabIndex = 443
        Me.btPid4.Text = "Pi/4"
        Me.btPid4.UseVisualStyleBackColor = False
        '
        'bt2Pi
        '
        Me.bt2Pi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt2Pi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2Pi.Location = New System.Drawing.Point(922, 414)
        Me.bt2Pi.Name = "bt2Pi"
        Me.bt2Pi.Size = New System.Drawing.Size(36, 22)
        Me.bt2Pi.TabIndex = 441
        Me.bt2Pi.Text = "2Pi"
        Me.bt2Pi.UseVisualStyleBackColor = False
        '
        'btPiPi
        '
        Me.btPiPi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPiPi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPiPi.Location = New System.Drawing.Point(886, 414)
        Me.btPiPi.Name = "btPiPi"
        Me.btPiPi.Size = New System.Drawing.Size(36, 22)
        Me.btPiPi.TabIndex = 440
        Me.btPiPi.Text = "Pi"
        Me.btPiPi.UseVisualStyleBackColor = False
        '
        'btPid3
        '
        Me.btPid3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid3.Location = New System.Drawing.Point(922, 436)
        Me.btPid3.Name = "btPid3"
        Me.btPid3.Size = New System.Drawing.Size(36, 22)
        Me.btPid3.TabIndex = 439
        Me.btPid3.Text = "Pi/3"
        Me.btPid3.UseVisualStyleBackColor = False
        '
        'btPid2
        '
        Me.btPid2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid2.Location = New System.Drawing.Point(886, 436)
        Me.btPid2.Name = "btPid2"
        Me.btPid2.Size = New System.Drawing.Size(36, 22)
        Me.btPid2.TabIndex = 438
        Me.btPid2.Text = "Pi/2"
        Me.btPid2.UseVisualStyleBackColor = False
        '
        'bt2E
        '
        Me.bt2E.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt2E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2E.Location = New System.Drawing.Point(842, 502)
        Me.bt2E.Name = "bt2E"
        Me.bt2E.Size = New System.Drawing.Size(44, 22)
        Me.bt2E.TabIndex = 437
        Me.bt2E.Text = "2e"
        Me.bt2E.UseVisualStyleBackColor = False
        '
        'btEE
        '
        Me.btEE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btEE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btEE.Location = New System.Drawing.Point(820, 502)
        Me.btEE.Name = "btEE"
        Me.btEE.Size = New System.Drawing.Size(22, 22)
        Me.btEE.TabIndex = 435
        Me.btEE.Text = "e"
        Me.btEE.UseVisualStyleBackColor = False
        '
        'bt99
        '
        Me.bt99.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt99.Location = New System.Drawing.Point(864, 414)
        Me.bt99.Name = "bt99"
        Me.bt99.Size = New System.Drawing.Size(22, 22)
        Me.bt99.TabIndex = 433
        Me.bt99.Text = "9"
        Me.bt99.UseVisualStyleBackColor = False
        '
        'bt88
        '
        Me.bt88.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt88.Location = New System.Drawing.Point(842, 414)
        Me.bt88.Name = "bt88"
        Me.bt88.Size = New System.Drawing.Size(22, 22)
        Me.bt88.TabIndex = 432
        Me.bt88.Text = "8"
        Me.bt88.UseVisualStyleBackColor = False
        '
        'bt77
        '
        Me.bt77.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt77.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt77.Location = New System.Drawing.Point(820, 414)
        Me.bt77.Name = "bt77"
        Me.bt77.Size = New System.Drawing.Size(22, 22)
        Me.bt77.TabIndex = 431
        Me.bt77.Text = "7"
        Me.bt77.UseVisualStyleBackColor = False
        '
        'bt66
        '
        Me.bt66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt66.Location = New System.Drawing.Point(864, 436)
        Me.bt66.Name = "bt66"
        Me.bt66.Size = New System.Drawing.Size(22, 22)
        Me.bt66.TabIndex = 430
        Me.bt66.Text = "6"
        Me.bt66.UseVisualStyleBackColor = False
        '
        'bt55
        '
        Me.bt55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt55.Location = New System.Drawing.Point(842, 436)
        Me.bt55.Name = "bt55"
        Me.bt55.Size = New System.Drawing.Size(22, 22)
        Me.bt55.TabIndex = 429
        Me.bt55.Text = "5"
        Me.bt55.UseVisualStyleBackColor = False
        '
        'bt44
        '
        Me.bt44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt44.Location = New System.Drawing.Point(820, 436)
        Me.bt44.Name = "bt44"
        Me.bt44.Size = New System.Drawing.Size(22, 22)
        Me.bt44.TabIndex = 428
        Me.bt44.Text = "4"
        Me.bt44.UseVisualStyleBackColor = False
        '
        'bt33
        '
        Me.bt33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt33.Location = New System.Drawing.Point(864, 458)
        Me.bt33.Name = "bt33"
        Me.bt33.Size = New System.Drawing.Size(22, 22)
        Me.bt33.TabIndex = 427
        Me.bt33.Text = "3"
        Me.bt33.UseVisualStyleBackColor = False
        '
        'bt22
        '
        Me.bt22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt22.Location = New System.Drawing.Point(842, 458)
        Me.bt22.Name = "bt22"
        Me.bt22.Size = New System.Drawing.Size(22, 22)
        Me.bt22.TabIndex = 426
        Me.bt22.Text = "2"
        Me.bt22.UseVisualStyleBackColor = False
        '
        'bt11
        '
        Me.bt11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt11.Location = New System.Drawing.Point(820, 458)
        Me.bt11.Name = "bt11"
        Me.bt11.Size = New System.Drawing.Size(22, 22)
        Me.bt11.TabIndex = 425
        Me.bt11.Text = "1"
        Me.bt11.UseVisualStyleBackColor = False
        '
        'btKomKom
        '
        Me.btKomKom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btKomKom.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKomKom.Location = New System.Drawing.Point(864, 480)
        Me.btKomKom.Name = "btKomKom"
        Me.btKomKom.Size = New System.Drawing.Size(22, 22)
        Me.btKomKom.TabIndex = 424
        Me.btKomKom.Text = "."
        Me.btKomKom.UseVisualStyleBackColor = False
        '
        'bt00
        '
        Me.bt00.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt00.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt00.Location = New System.Drawing.Point(842, 480)
        Me.bt00.Name = "bt00"
        Me.bt00.Size = New System.Drawing.Size(22, 22)
        Me.bt00.TabIndex = 423
        Me.bt00.Text = "0"
        Me.bt00.UseVisualStyleBackColor = False
        '
        'btPI
        '
        Me.btPI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPI.Location = New System.Drawing.Point(662, 458)
        Me.btPI.Name = "btPI"
        Me.btPI.Size = New System.Drawing.Size(76, 22)
        Me.btPI.TabIndex = 420
        Me.btPI.Text = "Pi=4*ATN(1)"
        Me.btPI.UseVisualStyleBackColor = False
        '
        'btE
        '
        Me.btE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btE.Location = New System.Drawing.Point(662, 480)
        Me.btE.Name = "btE"
        Me.btE.Size = New System.Drawing.Size(76, 22)
        Me.btE.TabIndex = 419
        Me.btE.Text = "e = EXP(1)"
        Me.btE.UseVisualStyleBackColor = False
        '
        'btINT
        '
        Me.btINT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btINT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btINT.Location = New System.Drawing.Point(662, 436)
        Me.btINT.Name = "btINT"
        Me.btINT.Size = New System.Drawing.Size(38, 22)
        Me.btINT.TabIndex = 417
        Me.btINT.Text = "INT"
        Me.btINT.UseVisualStyleBackColor = False
        '
        'btFIX
        '
        Me.btFIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btFIX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFIX.Location = New System.Drawing.Point(700, 436)
        Me.btFIX.Name = "btFIX"
        Me.btFIX.Size = New System.Drawing.Size(38, 22)
        Me.btFIX.TabIndex = 416
        Me.btFIX.Text = "FIX"
        Me.btFIX.UseVisualStyleBackColor = False
        '
        'btBS
        '
        Me.btBS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btBS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBS.Location = New System.Drawing.Point(700, 502)
        Me.btBS.Name = "btBS"
        Me.btBS.Size = New System.Drawing.Size(38, 22)
        Me.btBS.TabIndex = 415
        Me.btBS.Text = "BS"
        Me.btBS.UseVisualStyleBackColor = False
        '
        'btATN
        '
        Me.btATN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btATN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btATN.Location = New System.Drawing.Point(662, 502)
        Me.btATN.Name = "btATN"
        Me.btATN.Size = New System.Drawing.Size(38, 22)
        Me.btATN.TabIndex = 414
        Me.btATN.Text = "ATN"
        Me.btATN.UseVisualStyleBackColor = False
        '
        'btSGN
        '
        Me.btSGN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSGN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSGN.Location = New System.Drawing.Point(624, 436)
        Me.btSGN.Name = "btSGN"
        Me.btSGN.Size = New System.Drawing.Size(38, 22)
        Me.btSGN.TabIndex = 413
        Me.btSGN.Text = "SGN"
        Me.btSGN.UseVisualStyleBackColor = False
        '
        'btSIN
        '
        Me.btSIN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSIN.Location = New System.Drawing.Point(624, 458)
        Me.btSIN.Name = "btSIN"
        Me.btSIN.Size = New System.Drawing.Size(38, 22)
        Me.btSIN.TabIndex = 412
        Me.btSIN.Text = "SIN"
        Me.btSIN.UseVisualStyleBackColor = False
        '
        'btCOS
        '
        Me.btCOS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btCOS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCOS.Location = New System.Drawing.Point(624, 480)
        Me.btCOS.Name = "btCOS"
        Me.btCOS.Size = New System.Drawing.Size(38, 22)
        Me.btCOS.TabIndex = 411
        Me.btCOS.Text = "COS"
        Me.btCOS.UseVisualStyleBackColor = False
        '
        'btTAN
        '
        Me.btTAN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btTAN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btTAN.Location = New System.Drawing.Point(624, 502)
        Me.btTAN.Name = "btTAN"
        Me.btTAN.Size = New System.Drawing.Size(38, 22)
        Me.btTAN.TabIndex = 410
        Me.btTAN.Text = "TAN"
        Me.btTAN.UseVisualStyleBackColor = False
        '
        'btABS
        '
        Me.btABS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btABS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btABS.Location = New System.Drawing.Point(586, 436)
        Me.btABS.Name = "btABS"
        Me.btABS.Size = New System.Drawing.Size(38, 22)
        Me.btABS.TabIndex = 409
        Me.btABS.Text = "ABS"
        Me.btABS.UseVisualStyleBackColor = False
        '
        'btKZ
        '
        Me.btKZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btKZ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKZ.Location = New System.Drawing.Point(564, 436)
        Me.btKZ.Name = "btKZ"
        Me.btKZ.Size = New System.Drawing.Size(22, 22)
        Me.btKZ.TabIndex = 408
        Me.btKZ.Text = ")"
        Me.btKZ.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'btKA
        '
        Me.btKA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btKA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKA.Location = New System.Drawing.Point(542, 436)
        Me.btKA.Name = "btKA"
        Me.btKA.Size = New System.Drawing.Size(22, 22)
        Me.btKA.TabIndex = 407
        Me.btKA.Text = "("
        Me.btKA.UseVisualStyleBackColor = False
        '
        'btSQR
        '
        Me.btSQR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSQR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSQR.Location = New System.Drawing.Point(586, 458)
        Me.btSQR.Name = "btSQR"
        Me.btSQR.Size = New System.Drawing.Size(38, 22)
        Me.btSQR.TabIndex = 406
        Me.btSQR.Text = "SQR"
        Me.btSQR.UseVisualStyleBackColor = False
        '
        'btMal
        '
        Me.btMal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMal.Location = New System.Drawing.Point(564, 458)
        Me.btMal.Name = "btMal"
        Me.btMal.Size = New System.Drawing.Size(22, 22)
        Me.btMal.TabIndex = 405
        Me.btMal.Text = "*"
        Me.btMal.UseVisualStyleBackColor = False
        '
        'btPlus
        '
        Me.btPlus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btPlus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPlus.Location = New System.Drawing.Point(542, 458)
        Me.btPlus.Name = "btPlus"
        Me.btPlus.Size = New System.Drawing.Size(22, 22)
        Me.btPlus.TabIndex = 404
        Me.btPlus.Text = "+"
        Me.btPlus.UseVisualStyleBackColor = False
        '
        'btLOG
        '
        Me.btLOG.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btLOG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLOG.Location = New System.Drawing.Point(586, 480)
        Me.btLOG.Name = "btLOG"
        Me.btLOG.Size = New System.Drawing.Size(38, 22)
        Me.btLOG.TabIndex = 403
        Me.btLOG.Text = "LOG"
        Me.btLOG.UseVisualStyleBackColor = False
        '
        'btDurch
        '
        Me.btDurch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btDurch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btDurch.Location = New System.Drawing.Point(564, 480)
        Me.btDurch.Name = "btDurch"
        Me.btDurch.Size = New System.Drawing.Size(22, 22)
        Me.btDurch.TabIndex = 402
        Me.btDurch.Text = "/"
        Me.btDurch.UseVisualStyleBackColor = False
        '
        'btMinus
        '
        Me.btMinus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMinus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMinus.Location = New System.Drawing.Point(542, 480)
        Me.btMinus.Name = "btMinus"
        Me.btMinus.Size = New System.Drawing.Size(22, 22)
        Me.btMinus.TabIndex = 401
        Me.btMinus.Text = "-"
        Me.btMinus.UseVisualStyleBackColor = False
        '
        'btEXP
        '
        Me.btEXP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btEXP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btEXP.Location = New System.Drawing.Point(586, 502)
        Me.btEXP.Name = "btEXP"
        Me.btEXP.Size = New System.Drawing.Size(38, 22)
        Me.btEXP.TabIndex = 400
        Me.btEXP.Text = "EXP"
        Me.btEXP.UseVisualStyleBackColor = False
        '
        'btHoch
        '
        Me.btHoch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btHoch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHoch.Location = New System.Drawing.Point(564, 502)
        Me.btHoch.Name = "btHoch"
        Me.btHoch.Size = New System.Drawing.Size(22, 22)
        Me.btHoch.TabIndex = 399
        Me.btHoch.Text = "^"
        Me.btHoch.UseVisualStyleBackColor = False
        '
        'btVarX
        '
        Me.btVarX.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarX.Location = New System.Drawing.Point(542, 502)
        Me.btVarX.Name = "btVarX"
        Me.btVarX.Size = New System.Drawing.Size(22, 22)
        Me.btVarX.TabIndex = 398
        Me.btVarX.Text = "X"
        Me.btVarX.UseVisualStyleBackColor = False
        '
        'bt9
        '
        Me.bt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt9.Location = New System.Drawing.Point(520, 436)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(22, 22)
        Me.bt9.TabIndex = 397
        Me.bt9.Text = "9"
        Me.bt9.UseVisualStyleBackColor = False
        '
        'bt8
        '
        Me.bt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt8.Location = New System.Drawing.Point(498, 436)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(22, 22)
        Me.bt8.TabIndex = 396
        Me.bt8.Text = "8"
        Me.bt8.UseVisualStyleBackColor = False
        '
        'bt7
        '
        Me.bt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt7.Location = New System.Drawing.Point(476, 436)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(22, 22)
        Me.bt7.TabIndex = 395
        Me.bt7.Text = "7"
        Me.bt7.UseVisualStyleBackColor = False
        '
        'bt6
        '
        Me.bt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt6.Location = New System.Drawing.Point(520, 458)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(22, 22)
        Me.bt6.TabIndex = 394
        Me.bt6.Text = "6"
        Me.bt6.UseVisualStyleBackColor = False
        '
        'bt5
        '
        Me.bt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5.Location = New System.Drawing.Point(498, 458)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(22, 22)
        Me.bt5.TabIndex = 393
        Me.bt5.Text = "5"
        Me.bt5.UseVisualStyleBackColor = False
        '
        'bt4
        '
        Me.bt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4.Location = New System.Drawing.Point(476, 458)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(22, 22)
        Me.bt4.TabIndex = 392
        Me.bt4.Text = "4"
        Me.bt4.UseVisualStyleBackColor = False
        '
        'bt3
        '
        Me.bt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3.Location = New System.Drawing.Point(520, 480)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(22, 22)
        Me.bt3.TabIndex = 391
        Me.bt3.Text = "3"
        Me.bt3.UseVisualStyleBackColor = False
        '
        'bt2
        '
        Me.bt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2.Location = New System.Drawing.Point(498, 480)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(22, 22)
        Me.bt2.TabIndex = 390
        Me.bt2.Text = "2"
        Me.bt2.UseVisualStyleBackColor = False
        '
        'bt1
        '
        Me.bt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1.Location = New System.Drawing.Point(476, 480)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(22, 22)
        Me.bt1.TabIndex = 389
        Me.bt1.Text = "1"
        Me.bt1.UseVisualStyleBackColor = False
        '
        'btKom
        '
        Me.btKom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btKom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKom.Location = New System.Drawing.Point(520, 502)
        Me.btKom.Name = "btKom"
        Me.btKom.Size = New System.Drawing.Size(22, 22)
        Me.btKom.TabIndex = 388
        Me.btKom.Text = "."
        Me.btKom.UseVisualStyleBackColor = False
        '
        'bt0
        '
        Me.bt0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt0.Location = New System.Drawing.Point(498, 502)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(22, 22)
        Me.bt0.TabIndex = 387
        Me.bt0.Text = "0"
        Me.bt0.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(476, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(129, 27)
        Me.Label10.TabIndex = 353
        Me.Label10.Text = "Der gewählte Punkt         hat folgende Koordinaten:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(851, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 15)
        Me.Label1.TabIndex = 385
        Me.Label1.Text = "© SELVIRIO 2019"
        '
        'btHelp
        '
        Me.btHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btHelp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHelp.Location = New System.Drawing.Point(884, 20)
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(74, 25)
        Me.btHelp.TabIndex = 384
        Me.btHelp.Text = "Hilfe"
        Me.btHelp.UseVisualStyleBackColor = False
        '
        'obF6
        '
        Me.obF6.AutoSize = True
        Me.obF6.Location = New System.Drawing.Point(482, 272)
        Me.obF6.Name = "obF6"
        Me.obF6.Size = New System.Drawing.Size(14, 13)
        Me.obF6.TabIndex = 380
        Me.obF6.UseVisualStyleBackColor = True
        '
        'obF5
        '
        Me.obF5.AutoSize = True
        Me.obF5.Location = New System.Drawing.Point(482, 230)
        Me.obF5.Name = "obF5"
        Me.obF5.Size = New System.Drawing.Size(14, 13)
        Me.obF5.TabIndex = 375
        Me.obF5.UseVisualStyleBackColor = True
        '
        'obF4
        '
        Me.obF4.AutoSize = True
        Me.obF4.Location = New System.Drawing.Point(482, 188)
        Me.obF4.Name = "obF4"
        Me.obF4.Size = New System.Drawing.Size(14, 13)
        Me.obF4.TabIndex = 370
        Me.obF4.UseVisualStyleBackColor = True
        '
        'obF3
        '
        Me.obF3.AutoSize = True
        Me.obF3.Location = New System.Drawing.Point(482, 146)
        Me.obF3.Name = "obF3"
        Me.obF3.Size = New System.Drawing.Size(14, 13)
        Me.obF3.TabIndex = 365
        Me.obF3.UseVisualStyleBackColor = True
        '
        'obF2
        '
        Me.obF2.AutoSize = True
        Me.obF2.Location = New System.Drawing.Point(482, 104)
        Me.obF2.Name = "obF2"
        Me.obF2.Size = New System.Drawing.Size(14, 13)
        Me.obF2.TabIndex = 360
        Me.obF2.UseVisualStyleBackColor = True
        '
        'obF1
        '
        Me.obF1.AutoSize = True
        Me.obF1.Checked = True
        Me.obF1.Location = New System.Drawing.Point(482, 62)
        Me.obF1.Name = "obF1"
        Me.obF1.Size = New System.Drawing.Size(14, 13)
        Me.obF1.TabIndex = 355
        Me.obF1.TabStop = True
        Me.obF1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(474, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 22)
        Me.Label11.TabIndex = 354
        Me.Label11.Text = "Funktionsfelder:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPo
        '
        Me.lblPo.Location = New System.Drawing.Point(602, 6)
        Me.lblPo.Name = "lblPo"
        Me.lblPo.Size = New System.Drawing.Size(228, 15)
        Me.lblPo.TabIndex = 352
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(307, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 347
        Me.Label8.Text = "Hilfsl.:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(307, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 343
        Me.Label7.Text = "X-Abst.:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(41, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 13)
        Me.Label5.TabIndex = 338
        Me.Label5.Text = "Teilung in y-Richtung:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(41, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 13)
        Me.Label2.TabIndex = 334
        Me.Label2.Text = "Teilung in x-Richtung:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(473, 330)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 16)
        Me.Label18.TabIndex = 473
        Me.Label18.Text = "Ergebnis:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(384, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 14)
        Me.Label6.TabIndex = 345
        Me.Label6.Text = "Y-Abst.:"
        '
        'lblXmin
        '
        Me.lblXmin.BackColor = System.Drawing.Color.Transparent
        Me.lblXmin.Location = New System.Drawing.Point(23, 523)
        Me.lblXmin.Name = "lblXmin"
        Me.lblXmin.Size = New System.Drawing.Size(38, 17)
        Me.lblXmin.TabIndex = 491
        Me.lblXmin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblXmax
        '
        Me.lblXmax.Location = New System.Drawing.Point(450, 523)
        Me.lblXmax.Name = "lblXmax"
        Me.lblXmax.Size = New System.Drawing.Size(38, 22)
        Me.lblXmax.TabIndex = 492
        Me.lblXmax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblXhalb
        '
        Me.lblXhalb.Location = New System.Drawing.Point(237, 523)
        Me.lblXhalb.Name = "lblXhalb"
        Me.lblXhalb.Size = New System.Drawing.Size(38, 17)
        Me.lblXhalb.TabIndex = 493
        Me.lblXhalb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYmin
        '
        Me.lblYmin.BackColor = System.Drawing.Color.Transparent
        Me.lblYmin.Location = New System.Drawing.Point(1, 510)
        Me.lblYmin.Name = "lblYmin"
        Me.lblYmin.Size = New System.Drawing.Size(38, 17)
        Me.lblYmin.TabIndex = 494
        Me.lblYmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYmax
        '
        Me.lblYmax.Location = New System.Drawing.Point(1, 86)
        Me.lblYmax.Name = "lblYmax"
        Me.lblYmax.Size = New System.Drawing.Size(38, 17)
        Me.lblYmax.TabIndex = 495
        Me.lblYmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYhalb
        '
        Me.lblYhalb.Location = New System.Drawing.Point(1, 300)
        Me.lblYhalb.Name = "lblYhalb"
        Me.lblYhalb.Size = New System.Drawing.Size(38, 17)
        Me.lblYhalb.TabIndex = 496
        Me.lblYhalb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblY23
        '
        Me.lblY23.Location = New System.Drawing.Point(1, 227)
        Me.lblY23.Name = "lblY23"
        Me.lblY23.Size = New System.Drawing.Size(38, 17)
        Me.lblY23.TabIndex = 497
        Me.lblY23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblY13
        '
        Me.lblY13.Location = New System.Drawing.Point(1, 369)
        Me.lblY13.Name = "lblY13"
        Me.lblY13.Size = New System.Drawing.Size(38, 17)
        Me.lblY13.TabIndex = 498
        Me.lblY13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblX13
        '
        Me.lblX13.Location = New System.Drawing.Point(163, 523)
        Me.lblX13.Name = "lblX13"
        Me.lblX13.Size = New System.Drawing.Size(38, 17)
        Me.lblX13.TabIndex = 499
        Me.lblX13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblX23
        '
        Me.lblX23.Location = New System.Drawing.Point(307, 523)
        Me.lblX23.Name = "lblX23"
        Me.lblX23.Size = New System.Drawing.Size(38, 17)
        Me.lblX23.TabIndex = 500
        Me.lblX23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblY0
        '
        Me.lblY0.Location = New System.Drawing.Point(1, 476)
        Me.lblY0.Name = "lblY0"
        Me.lblY0.Size = New System.Drawing.Size(38, 17)
        Me.lblY0.TabIndex = 501
        Me.lblY0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 15)
        Me.Label3.TabIndex = 502
        Me.Label3.Text = "é"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label4.Location = New System.Drawing.Point(427, 524)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 15)
        Me.Label4.TabIndex = 503
        Me.Label4.Text = "è"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(416, 521)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 18)
        Me.Label22.TabIndex = 504
        Me.Label22.Text = "x"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(19, 117)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 18)
        Me.Label23.TabIndex = 505
        Me.Label23.Text = "y"
        '
        'lblWarten
        '
        Me.lblWarten.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarten.ForeColor = System.Drawing.Color.Red
        Me.lblWarten.Location = New System.Drawing.Point(625, 25)
        Me.lblWarten.Name = "lblWarten"
        Me.lblWarten.Size = New System.Drawing.Size(121, 21)
        Me.lblWarten.TabIndex = 506
        Me.lblWarten.Text = "Bitte warten..."
        Me.lblWarten.Visible = False
        '
        'frmLogarithmus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(965, 543)
        Me.Controls.Add(Me.lblWarten)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblY0)
        Me.Controls.Add(Me.lblX23)
        Me.Controls.Add(Me.lblX13)
        Me.Controls.Add(Me.lblY13)
        Me.Controls.Add(Me.lblY23)
        Me.Controls.Add(Me.lblYhalb)
        Me.Controls.Add(Me.lblYmax)
        Me.Controls.Add(Me.lblXhalb)
        Me.Controls.Add(Me.lblXmin)
        Me.Controls.Add(Me.txtIX1)
        Me.Controls.Add(Me.lblErgebnis)
        Me.Controls.Add(Me.cbFunktionen)
        Me.Controls.Add(Me.btAlleZ)
        Me.Controls.Add(Me.btCFkt)
        Me.Controls.Add(Me.txtStrich)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtIntervall)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.btPid6)
        Me.Controls.Add(Me.btVarB)
        Me.Controls.Add(Me.btVarA)
        Me.Controls.Add(Me.btVarD)
        Me.Controls.Add(Me.btVarC)
        Me.Controls.Add(Me.btVarG)
        Me.Controls.Add(Me.btVarF)
        Me.Controls.Add(Me.btGleich)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.btCFKTStore)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtF)
        Me.Controls.Add(Me.rbX)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.btCX)
        Me.Controls.Add(Me.rbF)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtPF)
        Me.Controls.Add(Me.btCF)
        Me.Controls.Add(Me.rbC)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtPC)
        Me.Controls.Add(Me.btCC)
        Me.Controls.Add(Me.rbA)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtPA)
        Me.Controls.Add(Me.btCA)
        Me.Controls.Add(Me.rbG)
        Me.Controls.Add(Me.txtPG)
        Me.Controls.Add(Me.btCG)
        Me.Controls.Add(Me.rbD)
        Me.Controls.Add(Me.txtPD)
        Me.Controls.Add(Me.btCD)
        Me.Controls.Add(Me.rbB)
        Me.Controls.Add(Me.txtPB)
        Me.Controls.Add(Me.btPid4)
        Me.Controls.Add(Me.bt2Pi)
        Me.Controls.Add(Me.btPiPi)
        Me.Controls.Add(Me.btPid3)
        Me.Controls.Add(Me.btPid2)
        Me.Controls.Add(Me.bt2E)
        Me.Controls.Add(Me.btR2G)
        Me.Controls.Add(Me.btEE)
        Me.Controls.Add(Me.btG2R)
        Me.Controls.Add(Me.bt99)
        Me.Controls.Add(Me.bt88)
        Me.Controls.Add(Me.bt77)
        Me.Controls.Add(Me.bt66)
        Me.Controls.Add(Me.bt55)
        Me.Controls.Add(Me.bt44)
        Me.Controls.Add(Me.bt33)
        Me.Controls.Add(Me.bt22)
        Me.Controls.Add(Me.bt11)
        Me.Controls.Add(Me.btKomKom)
        Me.Controls.Add(Me.bt00)
        Me.Controls.Add(Me.btPM)
        Me.Controls.Add(Me.btCB)
        Me.Controls.Add(Me.btPI)
        Me.Controls.Add(Me.btE)
        Me.Controls.Add(Me.btFKTStore)
        Me.Controls.Add(Me.btINT)
        Me.Controls.Add(Me.btFIX)
        Me.Controls.Add(Me.btBS)
        Me.Controls.Add(Me.btATN)
        Me.Controls.Add(Me.btSGN)
        Me.Controls.Add(Me.btSIN)
        Me.Controls.Add(Me.btCOS)
        Me.Controls.Add(Me.btTAN)
        Me.Controls.Add(Me.btABS)
        Me.Controls.Add(Me.btKZ)
        Me.Controls.Add(Me.btKA)
        Me.Controls.Add(Me.btSQR)
        Me.Controls.Add(Me.btMal)
        Me.Controls.Add(Me.btPlus)
        Me.Controls.Add(Me.btLOG)
        Me.Controls.Add(Me.btDurch)
        Me.Controls.Add(Me.btMinus)
        Me.Controls.Add(Me.btEXP)
        Me.Controls.Add(Me.btHoch)
        Me.Controls.Add(Me.btVarX)
        Me.Controls.Add(Me.bt9)
        Me.Controls.Add(Me.bt8)
        Me.Controls.Add(Me.bt7)
        Me.Controls.Add(Me.bt6)
        Me.Controls.Add(Me.bt5)
        Me.Controls.Add(Me.bt4)
        Me.Controls.Add(Me.bt3)
        Me.Controls.Add(Me.bt2)
        Me.Controls.Add(Me.bt1)
        Me.Controls.Add(Me.btKom)
        Me.Controls.Add(Me.bt0)
        Me.Controls.Add(Me.btHilfe)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btHelp)
        Me.Controls.Add(Me.btCF6)
        Me.Controls.Add(Me.btF6)
        Me.Controls.Add(Me.txtFKT6)
        Me.Controls.Add(Me.obF6)
        Me.Controls.Add(Me.lblF6)
        Me.Controls.Add(Me.btCF5)
        Me.Controls.Add(Me.btF5)
        Me.Controls.Add(Me.txtFKT5)
        Me.Controls.Add(Me.obF5)
        Me.Controls.Add(Me.lblF5)
        Me.Controls.Add(Me.btCF4)
        Me.Controls.Add(Me.btF4)
        Me.Controls.Add(Me.txtFKT4)
        Me.Controls.Add(Me.obF4)
        Me.Controls.Add(Me.lblF4)
        Me.Controls.Add(Me.btCF3)
        Me.Controls.Add(Me.btF3)
        Me.Controls.Add(Me.txtFKT3)
        Me.Controls.Add(Me.obF3)
        Me.Controls.Add(Me.lblF3)
        Me.Controls.Add(Me.btCF2)
        Me.Controls.Add(Me.btF2)
        Me.Controls.Add(Me.txtFKT2)
        Me.Controls.Add(Me.obF2)
        Me.Controls.Add(Me.lblF2)
        Me.Controls.Add(Me.btCF1)
        Me.Controls.Add(Me.btF1)
        Me.Controls.Add(Me.txtFKT1)
        Me.Controls.Add(Me.obF1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblPo)
        Me.Controls.Add(Me.lblF1)
        Me.Controls.Add(Me.lblBG)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtYA)
        Me.Controls.Add(Me.txtXA)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btHilfslinien)
        Me.Controls.Add(Me.txtIY1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblFHA)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lblHGF)
        Me.Controls.Add(Me.cbAHC)
        Me.Controls.Add(Me.cbBackC)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblXmax)
        Me.Controls.Add(Me.lblYmin)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmLogarithmus"
        Me.Text = "Grafische Darstellung von Funktionen mit logarithmisch und /oder linear geteil" & _
    "ten Achsen"
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
