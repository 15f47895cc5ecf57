Partial Class frmFunktionen
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFunktionen))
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
        Me.cbFunktionen = New System.Windows.Forms.ComboBox()
        Me.lblErgebnis = New System.Windows.Forms.TextBox()
        Me.txtF = New System.Windows.Forms.TextBox()
        Me.rbX = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.btCX = New System.Windows.Forms.Button()
        Me.rbF = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtPF = New System.Windows.Forms.TextBox()
        Me.btCF = New System.Windows.Forms.Button()
        Me.rbC = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtPC = New System.Windows.Forms.TextBox()
        Me.btCC = New System.Windows.Forms.Button()
        Me.rbA = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtPA = New System.Windows.Forms.TextBox()
        Me.btCA = New System.Windows.Forms.Button()
        Me.rbG = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPG = New System.Windows.Forms.TextBox()
        Me.btCG = New System.Windows.Forms.Button()
        Me.rbD = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPD = New System.Windows.Forms.TextBox()
        Me.btCD = New System.Windows.Forms.Button()
        Me.rbB = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPB = New System.Windows.Forms.TextBox()
        Me.btPid4 = New System.Windows.Forms.Button()
        Me.bt2Pi = New System.Windows.Forms.Button()
        Me.btPiPi = New System.Windows.Forms.Button()
        Me.btPid3 = New System.Windows.Forms.Button()
        Me.btPid2 = New System.Windows.Forms.Button()
        Me.bt2E = New System.Windows.Forms.Button()
        Me.btR2G = New System.Windows.Forms.Button()
        Me.btEE = New System.Windows.Forms.Button()
        Me.btG2R = New System.Windows.Forms.Button()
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
        Me.btPM = New System.Windows.Forms.Button()
        Me.btCB = New System.Windows.Forms.Button()
        Me.btPI = New System.Windows.Forms.Button()
        Me.btE = New System.Windows.Forms.Button()
        Me.btFKTStore = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btHilfe = New System.Windows.Forms.Button()
        Me.txtFKT6 = New System.Windows.Forms.TextBox()
        Me.lblF6 = New System.Windows.Forms.Label()
        Me.txtFKT5 = New System.Windows.Forms.TextBox()
        Me.lblF5 = New System.Windows.Forms.Label()
        Me.txtFKT4 = New System.Windows.Forms.TextBox()
        Me.lblF4 = New System.Windows.Forms.Label()
        Me.txtFKT3 = New System.Windows.Forms.TextBox()
        Me.lblF3 = New System.Windows.Forms.Label()
        Me.txtFKT2 = New System.Windows.Forms.TextBox()
        Me.lblF2 = New System.Windows.Forms.Label()
        Me.txtFKT1 = New System.Windows.Forms.TextBox()
        Me.lblF1 = New System.Windows.Forms.Label()
        Me.txtYA = New System.Windows.Forms.ComboBox()
        Me.txtXA = New System.Windows.Forms.ComboBox()
        Me.btHilfslinien = New System.Windows.Forms.Button()
        Me.txtIY2 = New System.Windows.Forms.ComboBox()
        Me.txtIY1 = New System.Windows.Forms.ComboBox()
        Me.txtIX2 = New System.Windows.Forms.ComboBox()
        Me.lblFHA = New System.Windows.Forms.Label()
        Me.txtIX1 = New System.Windows.Forms.ComboBox()
        Me.lblHGF = New System.Windows.Forms.Label()
        Me.cbAHC = New System.Windows.Forms.Button()
        Me.cbBackC = New System.Windows.Forms.Button()
        Me.btCF6 = New System.Windows.Forms.Button()
        Me.btF6 = New System.Windows.Forms.Button()
        Me.btCF5 = New System.Windows.Forms.Button()
        Me.btF5 = New System.Windows.Forms.Button()
        Me.btCF4 = New System.Windows.Forms.Button()
        Me.btF4 = New System.Windows.Forms.Button()
        Me.btCF3 = New System.Windows.Forms.Button()
        Me.btF3 = New System.Windows.Forms.Button()
        Me.btCF2 = New System.Windows.Forms.Button()
        Me.btF2 = New System.Windows.Forms.Button()
        Me.btCF1 = New System.Windows.Forms.Button()
        Me.btF1 = New System.Windows.Forms.Button()
        Me.btAlleZ = New System.Windows.Forms.Button()
        Me.lblBG = New System.Windows.Forms.PictureBox()
        Me.btReset = New System.Windows.Forms.Button()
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
        Me.lblZoom = New System.Windows.Forms.Label()
        Me.lblZ = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.lblWarten = New System.Windows.Forms.Label()
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btCFkt
        '
        Me.btCFkt.BackColor = System.Drawing.Color.Red
        Me.btCFkt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCFkt.Location = New System.Drawing.Point(399, 6)
        Me.btCFkt.Name = "btCFkt"
        Me.btCFkt.Size = New System.Drawing.Size(34, 34)
        Me.btCFkt.TabIndex = 327
        Me.btCFkt.Text = "CF"
        Me.ToolTip1.SetToolTip(Me.btCFkt, "Löscht alle Funktionsbilder")
        Me.btCFkt.UseVisualStyleBackColor = False
        '
        'txtStrich
        '
        Me.txtStrich.FormattingEnabled = True
        Me.txtStrich.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.txtStrich.Location = New System.Drawing.Point(357, 126)
        Me.txtStrich.Name = "txtStrich"
        Me.txtStrich.Size = New System.Drawing.Size(38, 21)
        Me.txtStrich.TabIndex = 324
        Me.txtStrich.Text = "2"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(273, 124)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 22)
        Me.Label21.TabIndex = 326
        Me.Label21.Text = "Strichstärke:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIntervall
        '
        Me.txtIntervall.FormattingEnabled = True
        Me.txtIntervall.Items.AddRange(New Object() {"500", "1000", "2000", "3000", "4000", "5000"})
        Me.txtIntervall.Location = New System.Drawing.Point(224, 126)
        Me.txtIntervall.Name = "txtIntervall"
        Me.txtIntervall.Size = New System.Drawing.Size(51, 21)
        Me.txtIntervall.TabIndex = 323
        Me.txtIntervall.Text = "1000"
        Me.txtIntervall.Visible = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(157, 124)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 22)
        Me.Label20.TabIndex = 325
        Me.Label20.Text = "Intervalle:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Visible = False
        '
        'btPid6
        '
        Me.btPid6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid6.Location = New System.Drawing.Point(450, 558)
        Me.btPid6.Name = "btPid6"
        Me.btPid6.Size = New System.Drawing.Size(39, 22)
        Me.btPid6.TabIndex = 280
        Me.btPid6.Text = "Pi/6"
        Me.btPid6.UseVisualStyleBackColor = False
        '
        'btVarB
        '
        Me.btVarB.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarB.Location = New System.Drawing.Point(283, 536)
        Me.btVarB.Name = "btVarB"
        Me.btVarB.Size = New System.Drawing.Size(22, 22)
        Me.btVarB.TabIndex = 322
        Me.btVarB.Text = "B"
        Me.btVarB.UseVisualStyleBackColor = False
        '
        'btVarA
        '
        Me.btVarA.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarA.Location = New System.Drawing.Point(261, 536)
        Me.btVarA.Name = "btVarA"
        Me.btVarA.Size = New System.Drawing.Size(22, 22)
        Me.btVarA.TabIndex = 321
        Me.btVarA.Text = "A"
        Me.btVarA.UseVisualStyleBackColor = False
        '
        'btVarD
        '
        Me.btVarD.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarD.Location = New System.Drawing.Point(283, 558)
        Me.btVarD.Name = "btVarD"
        Me.btVarD.Size = New System.Drawing.Size(22, 22)
        Me.btVarD.TabIndex = 320
        Me.btVarD.Text = "D"
        Me.btVarD.UseVisualStyleBackColor = False
        '
        'btVarC
        '
        Me.btVarC.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarC.Location = New System.Drawing.Point(261, 558)
        Me.btVarC.Name = "btVarC"
        Me.btVarC.Size = New System.Drawing.Size(22, 22)
        Me.btVarC.TabIndex = 319
        Me.btVarC.Text = "C"
        Me.btVarC.UseVisualStyleBackColor = False
        '
        'btVarG
        '
        Me.btVarG.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarG.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarG.Location = New System.Drawing.Point(261, 602)
        Me.btVarG.Name = "btVarG"
        Me.btVarG.Size = New System.Drawing.Size(22, 22)
        Me.btVarG.TabIndex = 318
        Me.btVarG.Text = "G"
        Me.btVarG.UseVisualStyleBackColor = False
        '
        'btVarF
        '
        Me.btVarF.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarF.Location = New System.Drawing.Point(261, 580)
        Me.btVarF.Name = "btVarF"
        Me.btVarF.Size = New System.Drawing.Size(22, 22)
        Me.btVarF.TabIndex = 317
        Me.btVarF.Tag = ""
        Me.btVarF.Text = "F"
        Me.btVarF.UseVisualStyleBackColor = False
        '
        'btGleich
        '
        Me.btGleich.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btGleich.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGleich.Location = New System.Drawing.Point(283, 580)
        Me.btGleich.Name = "btGleich"
        Me.btGleich.Size = New System.Drawing.Size(59, 44)
        Me.btGleich.TabIndex = 316
        Me.btGleich.Text = "="
        Me.btGleich.UseVisualStyleBackColor = False
        '
        'btC
        '
        Me.btC.BackColor = System.Drawing.Color.Red
        Me.btC.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btC.Location = New System.Drawing.Point(305, 536)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(38, 44)
        Me.btC.TabIndex = 315
        Me.btC.Text = "C"
        Me.btC.UseVisualStyleBackColor = False
        '
        'btCFKTStore
        '
        Me.btCFKTStore.BackColor = System.Drawing.Color.Fuchsia
        Me.btCFKTStore.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCFKTStore.Location = New System.Drawing.Point(452, 394)
        Me.btCFKTStore.Name = "btCFKTStore"
        Me.btCFKTStore.Size = New System.Drawing.Size(37, 28)
        Me.btCFKTStore.TabIndex = 314
        Me.btCFKTStore.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCFKTStore, "Löscht die aktuell ausgewählte Funktion")
        Me.btCFKTStore.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(2, 393)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(75, 28)
        Me.Label19.TabIndex = 313
        Me.Label19.Text = "Gespeicherte Funktionen:"
        '
        'cbFunktionen
        '
        Me.cbFunktionen.BackColor = System.Drawing.Color.Silver
        Me.cbFunktionen.FormattingEnabled = True
        Me.cbFunktionen.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0,5", "0,25", "0,1", "0,01", "0,001", "0,0001", "2Pi", "1Pi", "Pi/2", "Pi/3", "Pi/4", "Pi/6"})
        Me.cbFunktionen.Location = New System.Drawing.Point(75, 396)
        Me.cbFunktionen.Name = "cbFunktionen"
        Me.cbFunktionen.Size = New System.Drawing.Size(371, 21)
        Me.cbFunktionen.TabIndex = 312
        Me.ToolTip1.SetToolTip(Me.cbFunktionen, "Auswahlfenster für gespeicherte Funktionen")
        '
        'lblErgebnis
        '
        Me.lblErgebnis.BackColor = System.Drawing.Color.Silver
        Me.lblErgebnis.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErgebnis.Location = New System.Drawing.Point(75, 418)
        Me.lblErgebnis.Name = "lblErgebnis"
        Me.lblErgebnis.Size = New System.Drawing.Size(186, 20)
        Me.lblErgebnis.TabIndex = 310
        Me.ToolTip1.SetToolTip(Me.lblErgebnis, "Ergebniszeile. Doppelklick überträgt den Inhalt in das X-Feld")
        '
        'txtF
        '
        Me.txtF.BackColor = System.Drawing.Color.Silver
        Me.txtF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF.Location = New System.Drawing.Point(3, 439)
        Me.txtF.Multiline = True
        Me.txtF.Name = "txtF"
        Me.txtF.Size = New System.Drawing.Size(258, 96)
        Me.txtF.TabIndex = 309
        Me.ToolTip1.SetToolTip(Me.txtF, "Bearbeitungsfenster. Doppelklick überträgt den Text in das aktivierte Funktionsfe" &
        "ld")
        '
        'rbX
        '
        Me.rbX.AutoSize = True
        Me.rbX.Location = New System.Drawing.Point(264, 497)
        Me.rbX.Name = "rbX"
        Me.rbX.Size = New System.Drawing.Size(14, 13)
        Me.rbX.TabIndex = 308
        Me.rbX.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(277, 497)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 14)
        Me.Label17.TabIndex = 307
        Me.Label17.Text = "X="
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.Silver
        Me.txtX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(298, 492)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(169, 20)
        Me.txtX.TabIndex = 306
        Me.ToolTip1.SetToolTip(Me.txtX, "Variable X")
        '
        'btCX
        '
        Me.btCX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCX.Location = New System.Drawing.Point(467, 492)
        Me.btCX.Name = "btCX"
        Me.btCX.Size = New System.Drawing.Size(22, 20)
        Me.btCX.TabIndex = 305
        Me.btCX.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCX, "Löscht den Wert X ")
        Me.btCX.UseVisualStyleBackColor = False
        '
        'rbF
        '
        Me.rbF.AutoSize = True
        Me.rbF.Location = New System.Drawing.Point(264, 478)
        Me.rbF.Name = "rbF"
        Me.rbF.Size = New System.Drawing.Size(14, 13)
        Me.rbF.TabIndex = 304
        Me.rbF.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(277, 477)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 14)
        Me.Label14.TabIndex = 303
        Me.Label14.Text = "F="
        '
        'txtPF
        '
        Me.txtPF.BackColor = System.Drawing.Color.Silver
        Me.txtPF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPF.Location = New System.Drawing.Point(298, 472)
        Me.txtPF.Name = "txtPF"
        Me.txtPF.Size = New System.Drawing.Size(56, 20)
        Me.txtPF.TabIndex = 302
        Me.ToolTip1.SetToolTip(Me.txtPF, "Parameter F")
        '
        'btCF
        '
        Me.btCF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF.Location = New System.Drawing.Point(354, 472)
        Me.btCF.Name = "btCF"
        Me.btCF.Size = New System.Drawing.Size(22, 20)
        Me.btCF.TabIndex = 301
        Me.btCF.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF, "Löscht den Parameter F")
        Me.btCF.UseVisualStyleBackColor = False
        '
        'rbC
        '
        Me.rbC.AutoSize = True
        Me.rbC.Location = New System.Drawing.Point(264, 458)
        Me.rbC.Name = "rbC"
        Me.rbC.Size = New System.Drawing.Size(14, 13)
        Me.rbC.TabIndex = 300
        Me.rbC.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(277, 457)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 14)
        Me.Label15.TabIndex = 299
        Me.Label15.Text = "C="
        '
        'txtPC
        '
        Me.txtPC.BackColor = System.Drawing.Color.Silver
        Me.txtPC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPC.Location = New System.Drawing.Point(298, 452)
        Me.txtPC.Name = "txtPC"
        Me.txtPC.Size = New System.Drawing.Size(56, 20)
        Me.txtPC.TabIndex = 298
        Me.ToolTip1.SetToolTip(Me.txtPC, "Parameter C")
        '
        'btCC
        '
        Me.btCC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCC.Location = New System.Drawing.Point(354, 452)
        Me.btCC.Name = "btCC"
        Me.btCC.Size = New System.Drawing.Size(22, 20)
        Me.btCC.TabIndex = 297
        Me.btCC.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCC, "Löscht den Parameter C")
        Me.btCC.UseVisualStyleBackColor = False
        '
        'rbA
        '
        Me.rbA.AutoSize = True
        Me.rbA.Location = New System.Drawing.Point(264, 438)
        Me.rbA.Name = "rbA"
        Me.rbA.Size = New System.Drawing.Size(14, 13)
        Me.rbA.TabIndex = 296
        Me.rbA.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(277, 437)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 14)
        Me.Label16.TabIndex = 295
        Me.Label16.Text = "A="
        '
        'txtPA
        '
        Me.txtPA.BackColor = System.Drawing.Color.Silver
        Me.txtPA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPA.Location = New System.Drawing.Point(298, 432)
        Me.txtPA.Name = "txtPA"
        Me.txtPA.Size = New System.Drawing.Size(56, 20)
        Me.txtPA.TabIndex = 294
        Me.ToolTip1.SetToolTip(Me.txtPA, "Parameter A")
        '
        'btCA
        '
        Me.btCA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCA.Location = New System.Drawing.Point(354, 432)
        Me.btCA.Name = "btCA"
        Me.btCA.Size = New System.Drawing.Size(22, 20)
        Me.btCA.TabIndex = 293
        Me.btCA.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCA, "Löscht den Parameter A")
        Me.btCA.UseVisualStyleBackColor = False
        '
        'rbG
        '
        Me.rbG.AutoSize = True
        Me.rbG.Location = New System.Drawing.Point(379, 478)
        Me.rbG.Name = "rbG"
        Me.rbG.Size = New System.Drawing.Size(14, 13)
        Me.rbG.TabIndex = 292
        Me.rbG.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(392, 477)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 14)
        Me.Label13.TabIndex = 291
        Me.Label13.Text = "G="
        '
        'txtPG
        '
        Me.txtPG.BackColor = System.Drawing.Color.Silver
        Me.txtPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPG.Location = New System.Drawing.Point(411, 472)
        Me.txtPG.Name = "txtPG"
        Me.txtPG.Size = New System.Drawing.Size(56, 20)
        Me.txtPG.TabIndex = 290
        Me.ToolTip1.SetToolTip(Me.txtPG, "Parameter G")
        '
        'btCG
        '
        Me.btCG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCG.Location = New System.Drawing.Point(467, 472)
        Me.btCG.Name = "btCG"
        Me.btCG.Size = New System.Drawing.Size(22, 20)
        Me.btCG.TabIndex = 289
        Me.btCG.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCG, "Löscht den Parameter G")
        Me.btCG.UseVisualStyleBackColor = False
        '
        'rbD
        '
        Me.rbD.AutoSize = True
        Me.rbD.Location = New System.Drawing.Point(379, 458)
        Me.rbD.Name = "rbD"
        Me.rbD.Size = New System.Drawing.Size(14, 13)
        Me.rbD.TabIndex = 288
        Me.rbD.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(392, 457)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 14)
        Me.Label12.TabIndex = 287
        Me.Label12.Text = "D="
        '
        'txtPD
        '
        Me.txtPD.BackColor = System.Drawing.Color.Silver
        Me.txtPD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPD.Location = New System.Drawing.Point(411, 452)
        Me.txtPD.Name = "txtPD"
        Me.txtPD.Size = New System.Drawing.Size(56, 20)
        Me.txtPD.TabIndex = 286
        Me.ToolTip1.SetToolTip(Me.txtPD, "Parameter D")
        '
        'btCD
        '
        Me.btCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCD.Location = New System.Drawing.Point(467, 452)
        Me.btCD.Name = "btCD"
        Me.btCD.Size = New System.Drawing.Size(22, 20)
        Me.btCD.TabIndex = 285
        Me.btCD.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCD, "Löscht den Parameter D")
        Me.btCD.UseVisualStyleBackColor = False
        '
        'rbB
        '
        Me.rbB.AutoSize = True
        Me.rbB.Location = New System.Drawing.Point(379, 438)
        Me.rbB.Name = "rbB"
        Me.rbB.Size = New System.Drawing.Size(14, 13)
        Me.rbB.TabIndex = 284
        Me.rbB.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(392, 437)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 14)
        Me.Label9.TabIndex = 283
        Me.Label9.Text = "B="
        '
        'txtPB
        '
        Me.txtPB.BackColor = System.Drawing.Color.Silver
        Me.txtPB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPB.Location = New System.Drawing.Point(411, 432)
        Me.txtPB.Name = "txtPB"
        Me.txtPB.Size = New System.Drawing.Size(56, 20)
        Me.txtPB.TabIndex = 282
        Me.ToolTip1.SetToolTip(Me.txtPB, "Parameter B")
        '
        'btPid4
        '
        Me.btPid4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid4.Location = New System.Drawing.Point(411, 558)
        Me.btPid4.Name = "btPid4"
        Me.btPid4.Size = New System.Drawing.Size(39, 22)
        Me.btPid4.TabIndex = 281
        Me.btPid4.Text = "Pi/4"
        Me.btPid4.UseVisualStyleBackColor = False
        '
        'bt2Pi
        '
        Me.bt2Pi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt2Pi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2Pi.Location = New System.Drawing.Point(450, 514)
        Me.bt2Pi.Name = "bt2Pi"
        Me.bt2Pi.Size = New System.Drawing.Size(39, 22)
        Me.bt2Pi.TabIndex = 279
        Me.bt2Pi.Text = "2Pi"
        Me.bt2Pi.UseVisualStyleBackColor = False
        '
        'btPiPi
        '
        Me.btPiPi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPiPi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPiPi.Location = New System.Drawing.Point(411, 514)
        Me.btPiPi.Name = "btPiPi"
        Me.btPiPi.Size = New System.Drawing.Size(39, 22)
        Me.btPiPi.TabIndex = 278
        Me.btPiPi.Text = "Pi"
        Me.btPiPi.UseVisualStyleBackColor = False
        '
        'btPid3
        '
        Me.btPid3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid3.Location = New System.Drawing.Point(450, 536)
        Me.btPid3.Name = "btPid3"
        Me.btPid3.Size = New System.Drawing.Size(39, 22)
        Me.btPid3.TabIndex = 277
        Me.btPid3.Text = "Pi/3"
        Me.btPid3.UseVisualStyleBackColor = False
        '
        'btPid2
        '
        Me.btPid2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid2.Location = New System.Drawing.Point(411, 536)
        Me.btPid2.Name = "btPid2"
        Me.btPid2.Size = New System.Drawing.Size(39, 22)
        Me.btPid2.TabIndex = 276
        Me.btPid2.Text = "Pi/2"
        Me.btPid2.UseVisualStyleBackColor = False
        '
        'bt2E
        '
        Me.bt2E.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt2E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2E.Location = New System.Drawing.Point(367, 602)
        Me.bt2E.Name = "bt2E"
        Me.bt2E.Size = New System.Drawing.Size(44, 22)
        Me.bt2E.TabIndex = 275
        Me.bt2E.Text = "2e"
        Me.bt2E.UseVisualStyleBackColor = False
        '
        'btR2G
        '
        Me.btR2G.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btR2G.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btR2G.Location = New System.Drawing.Point(411, 580)
        Me.btR2G.Name = "btR2G"
        Me.btR2G.Size = New System.Drawing.Size(78, 22)
        Me.btR2G.TabIndex = 274
        Me.btR2G.Text = "rad to °"
        Me.ToolTip1.SetToolTip(Me.btR2G, "Wanset Bogenmaß in Gradmaß")
        Me.btR2G.UseVisualStyleBackColor = False
        '
        'btEE
        '
        Me.btEE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btEE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btEE.Location = New System.Drawing.Point(345, 602)
        Me.btEE.Name = "btEE"
        Me.btEE.Size = New System.Drawing.Size(22, 22)
        Me.btEE.TabIndex = 273
        Me.btEE.Text = "e"
        Me.btEE.UseVisualStyleBackColor = False
        '
        'btG2R
        '
        Me.btG2R.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btG2R.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btG2R.Location = New System.Drawing.Point(411, 602)
        Me.btG2R.Name = "btG2R"
        Me.btG2R.Size = New System.Drawing.Size(78, 22)
        Me.btG2R.TabIndex = 272
        Me.btG2R.Text = "° to rad"
        Me.ToolTip1.SetToolTip(Me.btG2R, "Wandelt Gradmaß in Bogenmaß")
        Me.btG2R.UseVisualStyleBackColor = False
        '
        'bt99
        '
        Me.bt99.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt99.Location = New System.Drawing.Point(389, 514)
        Me.bt99.Name = "bt99"
        Me.bt99.Size = New System.Drawing.Size(22, 22)
        Me.bt99.TabIndex = 271
        Me.bt99.Text = "9"
        Me.bt99.UseVisualStyleBackColor = False
        '
        'bt88
        '
        Me.bt88.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt88.Location = New System.Drawing.Point(367, 514)
        Me.bt88.Name = "bt88"
        Me.bt88.Size = New System.Drawing.Size(22, 22)
        Me.bt88.TabIndex = 270
        Me.bt88.Text = "8"
        Me.bt88.UseVisualStyleBackColor = False
        '
        'bt77
        '
        Me.bt77.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt77.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt77.Location = New System.Drawing.Point(345, 514)
        Me.bt77.Name = "bt77"
        Me.bt77.Size = New System.Drawing.Size(22, 22)
        Me.bt77.TabIndex = 269
        Me.bt77.Text = "7"
        Me.bt77.UseVisualStyleBackColor = False
        '
        'bt66
        '
        Me.bt66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt66.Location = New System.Drawing.Point(389, 536)
        Me.bt66.Name = "bt66"
        Me.bt66.Size = New System.Drawing.Size(22, 22)
        Me.bt66.TabIndex = 268
        Me.bt66.Text = "6"
        Me.bt66.UseVisualStyleBackColor = False
        '
        'bt55
        '
        Me.bt55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt55.Location = New System.Drawing.Point(367, 536)
        Me.bt55.Name = "bt55"
        Me.bt55.Size = New System.Drawing.Size(22, 22)
        Me.bt55.TabIndex = 267
        Me.bt55.Text = "5"
        Me.bt55.UseVisualStyleBackColor = False
        '
        'bt44
        '
        Me.bt44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt44.Location = New System.Drawing.Point(345, 536)
        Me.bt44.Name = "bt44"
        Me.bt44.Size = New System.Drawing.Size(22, 22)
        Me.bt44.TabIndex = 266
        Me.bt44.Text = "4"
        Me.bt44.UseVisualStyleBackColor = False
        '
        'bt33
        '
        Me.bt33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt33.Location = New System.Drawing.Point(389, 558)
        Me.bt33.Name = "bt33"
        Me.bt33.Size = New System.Drawing.Size(22, 22)
        Me.bt33.TabIndex = 265
        Me.bt33.Text = "3"
        Me.bt33.UseVisualStyleBackColor = False
        '
        'bt22
        '
        Me.bt22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt22.Location = New System.Drawing.Point(367, 558)
        Me.bt22.Name = "bt22"
        Me.bt22.Size = New System.Drawing.Size(22, 22)
        Me.bt22.TabIndex = 264
        Me.bt22.Text = "2"
        Me.bt22.UseVisualStyleBackColor = False
        '
        'bt11
        '
        Me.bt11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt11.Location = New System.Drawing.Point(345, 558)
        Me.bt11.Name = "bt11"
        Me.bt11.Size = New System.Drawing.Size(22, 22)
        Me.bt11.TabIndex = 263
        Me.bt11.Text = "1"
        Me.bt11.UseVisualStyleBackColor = False
        '
        'btKomKom
        '
        Me.btKomKom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btKomKom.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKomKom.Location = New System.Drawing.Point(389, 580)
        Me.btKomKom.Name = "btKomKom"
        Me.btKomKom.Size = New System.Drawing.Size(22, 22)
        Me.btKomKom.TabIndex = 262
        Me.btKomKom.Text = "."
        Me.btKomKom.UseVisualStyleBackColor = False
        '
        'bt00
        '
        Me.bt00.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt00.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt00.Location = New System.Drawing.Point(367, 580)
        Me.bt00.Name = "bt00"
        Me.bt00.Size = New System.Drawing.Size(22, 22)
        Me.bt00.TabIndex = 261
        Me.bt00.Text = "0"
        Me.bt00.UseVisualStyleBackColor = False
        '
        'btPM
        '
        Me.btPM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btPM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPM.Location = New System.Drawing.Point(345, 580)
        Me.btPM.Name = "btPM"
        Me.btPM.Size = New System.Drawing.Size(22, 22)
        Me.btPM.TabIndex = 260
        Me.btPM.Text = "±"
        Me.ToolTip1.SetToolTip(Me.btPM, "Vorzeichenwechsel")
        Me.btPM.UseVisualStyleBackColor = False
        '
        'btCB
        '
        Me.btCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCB.Location = New System.Drawing.Point(467, 432)
        Me.btCB.Name = "btCB"
        Me.btCB.Size = New System.Drawing.Size(22, 20)
        Me.btCB.TabIndex = 259
        Me.btCB.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCB, "Löscht den Parameter B")
        Me.btCB.UseVisualStyleBackColor = False
        '
        'btPI
        '
        Me.btPI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPI.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPI.Location = New System.Drawing.Point(187, 558)
        Me.btPI.Name = "btPI"
        Me.btPI.Size = New System.Drawing.Size(74, 22)
        Me.btPI.TabIndex = 258
        Me.btPI.Text = "Pi=4*ATN(1)"
        Me.btPI.UseVisualStyleBackColor = False
        '
        'btE
        '
        Me.btE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btE.Location = New System.Drawing.Point(187, 580)
        Me.btE.Name = "btE"
        Me.btE.Size = New System.Drawing.Size(74, 22)
        Me.btE.TabIndex = 257
        Me.btE.Text = "e = EXP(1)"
        Me.btE.UseVisualStyleBackColor = False
        '
        'btFKTStore
        '
        Me.btFKTStore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btFKTStore.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFKTStore.Location = New System.Drawing.Point(261, 514)
        Me.btFKTStore.Name = "btFKTStore"
        Me.btFKTStore.Size = New System.Drawing.Size(82, 22)
        Me.btFKTStore.TabIndex = 256
        Me.btFKTStore.Text = "Speichern"
        Me.ToolTip1.SetToolTip(Me.btFKTStore, "Speichert die Funktion im Feld links")
        Me.btFKTStore.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'btINT
        '
        Me.btINT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btINT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btINT.Location = New System.Drawing.Point(187, 536)
        Me.btINT.Name = "btINT"
        Me.btINT.Size = New System.Drawing.Size(37, 22)
        Me.btINT.TabIndex = 255
        Me.btINT.Text = "INT"
        Me.btINT.UseVisualStyleBackColor = False
        '
        'btFIX
        '
        Me.btFIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btFIX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFIX.Location = New System.Drawing.Point(224, 536)
        Me.btFIX.Name = "btFIX"
        Me.btFIX.Size = New System.Drawing.Size(37, 22)
        Me.btFIX.TabIndex = 254
        Me.btFIX.Text = "FIX"
        Me.btFIX.UseVisualStyleBackColor = False
        '
        'btBS
        '
        Me.btBS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btBS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBS.Location = New System.Drawing.Point(224, 602)
        Me.btBS.Name = "btBS"
        Me.btBS.Size = New System.Drawing.Size(37, 22)
        Me.btBS.TabIndex = 253
        Me.btBS.Text = "BS"
        Me.btBS.UseVisualStyleBackColor = False
        '
        'btATN
        '
        Me.btATN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btATN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btATN.Location = New System.Drawing.Point(187, 602)
        Me.btATN.Name = "btATN"
        Me.btATN.Size = New System.Drawing.Size(37, 22)
        Me.btATN.TabIndex = 252
        Me.btATN.Text = "ATN"
        Me.btATN.UseVisualStyleBackColor = False
        '
        'btSGN
        '
        Me.btSGN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSGN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSGN.Location = New System.Drawing.Point(150, 536)
        Me.btSGN.Name = "btSGN"
        Me.btSGN.Size = New System.Drawing.Size(37, 22)
        Me.btSGN.TabIndex = 251
        Me.btSGN.Text = "SGN"
        Me.btSGN.UseVisualStyleBackColor = False
        '
        'btSIN
        '
        Me.btSIN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSIN.Location = New System.Drawing.Point(150, 558)
        Me.btSIN.Name = "btSIN"
        Me.btSIN.Size = New System.Drawing.Size(37, 22)
        Me.btSIN.TabIndex = 250
        Me.btSIN.Text = "SIN"
        Me.btSIN.UseVisualStyleBackColor = False
        '
        'btCOS
        '
        Me.btCOS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btCOS.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCOS.Location = New System.Drawing.Point(150, 580)
        Me.btCOS.Name = "btCOS"
        Me.btCOS.Size = New System.Drawing.Size(37, 22)
        Me.btCOS.TabIndex = 249
        Me.btCOS.Text = "COS"
        Me.btCOS.UseVisualStyleBackColor = False
        '
        'btTAN
        '
        Me.btTAN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btTAN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btTAN.Location = New System.Drawing.Point(150, 602)
        Me.btTAN.Name = "btTAN"
        Me.btTAN.Size = New System.Drawing.Size(37, 22)
        Me.btTAN.TabIndex = 248
        Me.btTAN.Text = "TAN"
        Me.btTAN.UseVisualStyleBackColor = False
        '
        'btABS
        '
        Me.btABS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btABS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btABS.Location = New System.Drawing.Point(113, 536)
        Me.btABS.Name = "btABS"
        Me.btABS.Size = New System.Drawing.Size(37, 22)
        Me.btABS.TabIndex = 247
        Me.btABS.Text = "ABS"
        Me.btABS.UseVisualStyleBackColor = False
        '
        'btKZ
        '
        Me.btKZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btKZ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKZ.Location = New System.Drawing.Point(91, 536)
        Me.btKZ.Name = "btKZ"
        Me.btKZ.Size = New System.Drawing.Size(22, 22)
        Me.btKZ.TabIndex = 246
        Me.btKZ.Text = ")"
        Me.btKZ.UseVisualStyleBackColor = False
        '
        'btKA
        '
        Me.btKA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btKA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKA.Location = New System.Drawing.Point(69, 536)
        Me.btKA.Name = "btKA"
        Me.btKA.Size = New System.Drawing.Size(22, 22)
        Me.btKA.TabIndex = 245
        Me.btKA.Text = "("
        Me.btKA.UseVisualStyleBackColor = False
        '
        'btSQR
        '
        Me.btSQR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSQR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSQR.Location = New System.Drawing.Point(113, 558)
        Me.btSQR.Name = "btSQR"
        Me.btSQR.Size = New System.Drawing.Size(37, 22)
        Me.btSQR.TabIndex = 244
        Me.btSQR.Text = "SQR"
        Me.btSQR.UseVisualStyleBackColor = False
        '
        'btMal
        '
        Me.btMal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMal.Location = New System.Drawing.Point(91, 558)
        Me.btMal.Name = "btMal"
        Me.btMal.Size = New System.Drawing.Size(22, 22)
        Me.btMal.TabIndex = 243
        Me.btMal.Text = "*"
        Me.btMal.UseVisualStyleBackColor = False
        '
        'btPlus
        '
        Me.btPlus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btPlus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPlus.Location = New System.Drawing.Point(69, 558)
        Me.btPlus.Name = "btPlus"
        Me.btPlus.Size = New System.Drawing.Size(22, 22)
        Me.btPlus.TabIndex = 242
        Me.btPlus.Text = "+"
        Me.btPlus.UseVisualStyleBackColor = False
        '
        'btLOG
        '
        Me.btLOG.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btLOG.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLOG.Location = New System.Drawing.Point(113, 580)
        Me.btLOG.Name = "btLOG"
        Me.btLOG.Size = New System.Drawing.Size(37, 22)
        Me.btLOG.TabIndex = 241
        Me.btLOG.Text = "LOG"
        Me.btLOG.UseVisualStyleBackColor = False
        '
        'btDurch
        '
        Me.btDurch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btDurch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btDurch.Location = New System.Drawing.Point(91, 580)
        Me.btDurch.Name = "btDurch"
        Me.btDurch.Size = New System.Drawing.Size(22, 22)
        Me.btDurch.TabIndex = 240
        Me.btDurch.Text = "/"
        Me.btDurch.UseVisualStyleBackColor = False
        '
        'btMinus
        '
        Me.btMinus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMinus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMinus.Location = New System.Drawing.Point(69, 580)
        Me.btMinus.Name = "btMinus"
        Me.btMinus.Size = New System.Drawing.Size(22, 22)
        Me.btMinus.TabIndex = 239
        Me.btMinus.Text = "-"
        Me.btMinus.UseVisualStyleBackColor = False
        '
        'btEXP
        '
        Me.btEXP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btEXP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btEXP.Location = New System.Drawing.Point(113, 602)
        Me.btEXP.Name = "btEXP"
        Me.btEXP.Size = New System.Drawing.Size(37, 22)
        Me.btEXP.TabIndex = 238
        Me.btEXP.Text = "EXP"
        Me.btEXP.UseVisualStyleBackColor = False
        '
        'btHoch
        '
        Me.btHoch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btHoch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHoch.Location = New System.Drawing.Point(91, 602)
        Me.btHoch.Name = "btHoch"
        Me.btHoch.Size = New System.Drawing.Size(22, 22)
        Me.btHoch.TabIndex = 237
        Me.btHoch.Text = "^"
        Me.btHoch.UseVisualStyleBackColor = False
        '
        'btVarX
        '
        Me.btVarX.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarX.Location = New System.Drawing.Point(69, 602)
        Me.btVarX.Name = "btVarX"
        Me.btVarX.Size = New System.Drawing.Size(22, 22)
        Me.btVarX.TabIndex = 236
        Me.btVarX.Text = "X"
        Me.btVarX.UseVisualStyleBackColor = False
        '
        'bt9
        '
        Me.bt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt9.Location = New System.Drawing.Point(47, 536)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(22, 22)
        Me.bt9.TabIndex = 235
        Me.bt9.Text = "9"
        Me.bt9.UseVisualStyleBackColor = False
        '
        'bt8
        '
        Me.bt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt8.Location = New System.Drawing.Point(25, 536)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(22, 22)
        Me.bt8.TabIndex = 234
        Me.bt8.Text = "8"
        Me.bt8.UseVisualStyleBackColor = False
        '
        'bt7
        '
        Me.bt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt7.Location = New System.Drawing.Point(3, 536)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(22, 22)
        Me.bt7.TabIndex = 233
        Me.bt7.Text = "7"
        Me.bt7.UseVisualStyleBackColor = False
        '
        'bt6
        '
        Me.bt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt6.Location = New System.Drawing.Point(47, 558)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(22, 22)
        Me.bt6.TabIndex = 232
        Me.bt6.Text = "6"
        Me.bt6.UseVisualStyleBackColor = False
        '
        'bt5
        '
        Me.bt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5.Location = New System.Drawing.Point(25, 558)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(22, 22)
        Me.bt5.TabIndex = 231
        Me.bt5.Text = "5"
        Me.bt5.UseVisualStyleBackColor = False
        '
        'bt4
        '
        Me.bt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4.Location = New System.Drawing.Point(3, 558)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(22, 22)
        Me.bt4.TabIndex = 230
        Me.bt4.Text = "4"
        Me.bt4.UseVisualStyleBackColor = False
        '
        'bt3
        '
        Me.bt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3.Location = New System.Drawing.Point(47, 580)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(22, 22)
        Me.bt3.TabIndex = 229
        Me.bt3.Text = "3"
        Me.bt3.UseVisualStyleBackColor = False
        '
        'btHilfe
        '
        Me.btHilfe.BackColor = System.Drawing.Color.Silver
        Me.btHilfe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHilfe.Location = New System.Drawing.Point(3, 602)
        Me.btHilfe.Name = "btHilfe"
        Me.btHilfe.Size = New System.Drawing.Size(22, 22)
        Me.btHilfe.TabIndex = 224
        Me.btHilfe.Text = "?"
        Me.ToolTip1.SetToolTip(Me.btHilfe, "Ruft die interne Hilfe auf")
        Me.btHilfe.UseVisualStyleBackColor = False
        '
        'txtFKT6
        '
        Me.txtFKT6.BackColor = System.Drawing.Color.Silver
        Me.txtFKT6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT6.Location = New System.Drawing.Point(46, 353)
        Me.txtFKT6.Multiline = True
        Me.txtFKT6.Name = "txtFKT6"
        Me.txtFKT6.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT6.TabIndex = 219
        Me.ToolTip1.SetToolTip(Me.txtFKT6, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF6
        '
        Me.lblF6.BackColor = System.Drawing.Color.Fuchsia
        Me.lblF6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF6.ForeColor = System.Drawing.Color.Black
        Me.lblF6.Location = New System.Drawing.Point(30, 353)
        Me.lblF6.Name = "lblF6"
        Me.lblF6.Size = New System.Drawing.Size(10, 40)
        Me.lblF6.TabIndex = 217
        Me.ToolTip1.SetToolTip(Me.lblF6, "Farbe der 6. Funktion")
        '
        'txtFKT5
        '
        Me.txtFKT5.BackColor = System.Drawing.Color.Silver
        Me.txtFKT5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT5.Location = New System.Drawing.Point(46, 312)
        Me.txtFKT5.Multiline = True
        Me.txtFKT5.Name = "txtFKT5"
        Me.txtFKT5.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT5.TabIndex = 214
        Me.ToolTip1.SetToolTip(Me.txtFKT5, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF5
        '
        Me.lblF5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblF5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF5.ForeColor = System.Drawing.Color.Black
        Me.lblF5.Location = New System.Drawing.Point(30, 312)
        Me.lblF5.Name = "lblF5"
        Me.lblF5.Size = New System.Drawing.Size(10, 40)
        Me.lblF5.TabIndex = 212
        Me.ToolTip1.SetToolTip(Me.lblF5, "Farbe der 5. Funktion")
        '
        'txtFKT4
        '
        Me.txtFKT4.BackColor = System.Drawing.Color.Silver
        Me.txtFKT4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT4.Location = New System.Drawing.Point(46, 271)
        Me.txtFKT4.Multiline = True
        Me.txtFKT4.Name = "txtFKT4"
        Me.txtFKT4.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT4.TabIndex = 209
        Me.ToolTip1.SetToolTip(Me.txtFKT4, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF4
        '
        Me.lblF4.BackColor = System.Drawing.Color.Yellow
        Me.lblF4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF4.ForeColor = System.Drawing.Color.Black
        Me.lblF4.Location = New System.Drawing.Point(30, 271)
        Me.lblF4.Name = "lblF4"
        Me.lblF4.Size = New System.Drawing.Size(10, 40)
        Me.lblF4.TabIndex = 207
        Me.ToolTip1.SetToolTip(Me.lblF4, "Farbe der 4. Funktion")
        '
        'txtFKT3
        '
        Me.txtFKT3.BackColor = System.Drawing.Color.Silver
        Me.txtFKT3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT3.Location = New System.Drawing.Point(46, 230)
        Me.txtFKT3.Multiline = True
        Me.txtFKT3.Name = "txtFKT3"
        Me.txtFKT3.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT3.TabIndex = 204
        Me.ToolTip1.SetToolTip(Me.txtFKT3, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF3
        '
        Me.lblF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF3.ForeColor = System.Drawing.Color.Black
        Me.lblF3.Location = New System.Drawing.Point(30, 230)
        Me.lblF3.Name = "lblF3"
        Me.lblF3.Size = New System.Drawing.Size(10, 40)
        Me.lblF3.TabIndex = 202
        Me.ToolTip1.SetToolTip(Me.lblF3, "Farbe der 3. Funktion")
        '
        'txtFKT2
        '
        Me.txtFKT2.BackColor = System.Drawing.Color.Silver
        Me.txtFKT2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT2.Location = New System.Drawing.Point(46, 189)
        Me.txtFKT2.Multiline = True
        Me.txtFKT2.Name = "txtFKT2"
        Me.txtFKT2.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT2.TabIndex = 199
        Me.ToolTip1.SetToolTip(Me.txtFKT2, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF2
        '
        Me.lblF2.BackColor = System.Drawing.Color.Blue
        Me.lblF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF2.ForeColor = System.Drawing.Color.Black
        Me.lblF2.Location = New System.Drawing.Point(30, 189)
        Me.lblF2.Name = "lblF2"
        Me.lblF2.Size = New System.Drawing.Size(10, 40)
        Me.lblF2.TabIndex = 197
        Me.ToolTip1.SetToolTip(Me.lblF2, "Farbe der 2. Funktion")
        '
        'txtFKT1
        '
        Me.txtFKT1.BackColor = System.Drawing.Color.Silver
        Me.txtFKT1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT1.Location = New System.Drawing.Point(46, 148)
        Me.txtFKT1.Multiline = True
        Me.txtFKT1.Name = "txtFKT1"
        Me.txtFKT1.Size = New System.Drawing.Size(363, 40)
        Me.txtFKT1.TabIndex = 194
        Me.txtFKT1.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtFKT1, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF1
        '
        Me.lblF1.BackColor = System.Drawing.Color.Red
        Me.lblF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF1.ForeColor = System.Drawing.Color.Black
        Me.lblF1.Location = New System.Drawing.Point(30, 148)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Size = New System.Drawing.Size(10, 40)
        Me.lblF1.TabIndex = 189
        Me.ToolTip1.SetToolTip(Me.lblF1, "Farbe der 1. Funktion")
        '
        'txtYA
        '
        Me.txtYA.FormattingEnabled = True
        Me.txtYA.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0,5", "0,25", "0,1", "0,05", "0,01", "2Pi", "Pi", "Pi/2", "Pi/3", "Pi/4", "Pi/6"})
        Me.txtYA.Location = New System.Drawing.Point(371, 65)
        Me.txtYA.Name = "txtYA"
        Me.txtYA.Size = New System.Drawing.Size(61, 21)
        Me.txtYA.TabIndex = 184
        Me.txtYA.Text = "1"
        Me.ToolTip1.SetToolTip(Me.txtYA, "Abstand der Hilfslinien in y-Richtung")
        '
        'txtXA
        '
        Me.txtXA.FormattingEnabled = True
        Me.txtXA.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0,5", "0,25", "0,1", "0,05", "0,01", "2Pi", "Pi", "Pi/2", "Pi/3", "Pi/4", "Pi/6"})
        Me.txtXA.Location = New System.Drawing.Point(261, 65)
        Me.txtXA.Name = "txtXA"
        Me.txtXA.Size = New System.Drawing.Size(67, 21)
        Me.txtXA.TabIndex = 182
        Me.txtXA.Text = "1"
        Me.ToolTip1.SetToolTip(Me.txtXA, "Abstand der Hilfslinien in x-Richtung")
        '
        'btHilfslinien
        '
        Me.btHilfslinien.Location = New System.Drawing.Point(261, 42)
        Me.btHilfslinien.Name = "btHilfslinien"
        Me.btHilfslinien.Size = New System.Drawing.Size(172, 22)
        Me.btHilfslinien.TabIndex = 180
        Me.btHilfslinien.Text = "Hilfslinien AUS"
        Me.ToolTip1.SetToolTip(Me.btHilfslinien, "Schaltet die Hilfslinien und Achsen ein und aus und löcht die Funktionsbilder")
        Me.btHilfslinien.UseVisualStyleBackColor = True
        '
        'txtIY2
        '
        Me.txtIY2.FormattingEnabled = True
        Me.txtIY2.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIY2.Location = New System.Drawing.Point(166, 65)
        Me.txtIY2.Name = "txtIY2"
        Me.txtIY2.Size = New System.Drawing.Size(53, 21)
        Me.txtIY2.TabIndex = 179
        Me.txtIY2.Text = "10"
        Me.ToolTip1.SetToolTip(Me.txtIY2, "Obere Y-Grenze der Zeichenfläche")
        '
        'txtIY1
        '
        Me.txtIY1.FormattingEnabled = True
        Me.txtIY1.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIY1.Location = New System.Drawing.Point(64, 65)
        Me.txtIY1.Name = "txtIY1"
        Me.txtIY1.Size = New System.Drawing.Size(60, 21)
        Me.txtIY1.TabIndex = 177
        Me.txtIY1.Text = "-10"
        Me.ToolTip1.SetToolTip(Me.txtIY1, "Untere Y-Grenze der Zeichenfläche")
        '
        'txtIX2
        '
        Me.txtIX2.FormattingEnabled = True
        Me.txtIX2.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIX2.Location = New System.Drawing.Point(166, 42)
        Me.txtIX2.Name = "txtIX2"
        Me.txtIX2.Size = New System.Drawing.Size(53, 21)
        Me.txtIX2.TabIndex = 175
        Me.txtIX2.Text = "10"
        Me.ToolTip1.SetToolTip(Me.txtIX2, "Obere X-Grenze der Zeichenfläche")
        '
        'lblFHA
        '
        Me.lblFHA.BackColor = System.Drawing.Color.Black
        Me.lblFHA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHA.ForeColor = System.Drawing.Color.Black
        Me.lblFHA.Location = New System.Drawing.Point(242, 6)
        Me.lblFHA.Name = "lblFHA"
        Me.lblFHA.Size = New System.Drawing.Size(12, 34)
        Me.lblFHA.TabIndex = 170
        Me.ToolTip1.SetToolTip(Me.lblFHA, "Farbe der Achsen und Hilfslinienlinien")
        '
        'txtIX1
        '
        Me.txtIX1.FormattingEnabled = True
        Me.txtIX1.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIX1.Location = New System.Drawing.Point(64, 42)
        Me.txtIX1.Name = "txtIX1"
        Me.txtIX1.Size = New System.Drawing.Size(60, 21)
        Me.txtIX1.TabIndex = 173
        Me.txtIX1.Text = "-10"
        Me.ToolTip1.SetToolTip(Me.txtIX1, "Untere X-Grenze der Zeichenfläche")
        '
        'lblHGF
        '
        Me.lblHGF.BackColor = System.Drawing.Color.White
        Me.lblHGF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHGF.Location = New System.Drawing.Point(112, 6)
        Me.lblHGF.Name = "lblHGF"
        Me.lblHGF.Size = New System.Drawing.Size(12, 34)
        Me.lblHGF.TabIndex = 169
        Me.ToolTip1.SetToolTip(Me.lblHGF, "Hintergrundfarbe der Zeichenfläche")
        '
        'cbAHC
        '
        Me.cbAHC.Location = New System.Drawing.Point(130, 6)
        Me.cbAHC.Name = "cbAHC"
        Me.cbAHC.Size = New System.Drawing.Size(108, 34)
        Me.cbAHC.TabIndex = 168
        Me.cbAHC.Text = "Farbe der Achsen und Hilfslinien"
        Me.ToolTip1.SetToolTip(Me.cbAHC, "Farbe der Achsen und Hilfslinien")
        Me.cbAHC.UseVisualStyleBackColor = True
        '
        'cbBackC
        '
        Me.cbBackC.Location = New System.Drawing.Point(3, 6)
        Me.cbBackC.Name = "cbBackC"
        Me.cbBackC.Size = New System.Drawing.Size(104, 34)
        Me.cbBackC.TabIndex = 167
        Me.cbBackC.Text = "Hintergrundfarbe der Zeichenfläche"
        Me.ToolTip1.SetToolTip(Me.cbBackC, "Hintergrundfarbe der Zeichenfläche")
        Me.cbBackC.UseVisualStyleBackColor = True
        '
        'btCF6
        '
        Me.btCF6.BackColor = System.Drawing.Color.Red
        Me.btCF6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF6.Location = New System.Drawing.Point(452, 353)
        Me.btCF6.Name = "btCF6"
        Me.btCF6.Size = New System.Drawing.Size(37, 40)
        Me.btCF6.TabIndex = 221
        Me.btCF6.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF6, "Löscht den 6. Funktionsstring")
        Me.btCF6.UseVisualStyleBackColor = False
        '
        'btF6
        '
        Me.btF6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF6.Location = New System.Drawing.Point(413, 353)
        Me.btF6.Name = "btF6"
        Me.btF6.Size = New System.Drawing.Size(34, 40)
        Me.btF6.TabIndex = 220
        Me.btF6.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF6, "Zeichnet die 6. Funktion")
        Me.btF6.UseVisualStyleBackColor = False
        '
        'btCF5
        '
        Me.btCF5.BackColor = System.Drawing.Color.Red
        Me.btCF5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF5.Location = New System.Drawing.Point(452, 312)
        Me.btCF5.Name = "btCF5"
        Me.btCF5.Size = New System.Drawing.Size(37, 40)
        Me.btCF5.TabIndex = 216
        Me.btCF5.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF5, "Löscht den 5. Funktionsstring")
        Me.btCF5.UseVisualStyleBackColor = False
        '
        'btF5
        '
        Me.btF5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF5.Location = New System.Drawing.Point(413, 312)
        Me.btF5.Name = "btF5"
        Me.btF5.Size = New System.Drawing.Size(34, 40)
        Me.btF5.TabIndex = 215
        Me.btF5.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF5, "Zeichnet die5. Funktion")
        Me.btF5.UseVisualStyleBackColor = False
        '
        'btCF4
        '
        Me.btCF4.BackColor = System.Drawing.Color.Red
        Me.btCF4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF4.Location = New System.Drawing.Point(452, 271)
        Me.btCF4.Name = "btCF4"
        Me.btCF4.Size = New System.Drawing.Size(37, 40)
        Me.btCF4.TabIndex = 211
        Me.btCF4.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF4, "Löscht den 4. Funktionsstring")
        Me.btCF4.UseVisualStyleBackColor = False
        '
        'btF4
        '
        Me.btF4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF4.Location = New System.Drawing.Point(413, 271)
        Me.btF4.Name = "btF4"
        Me.btF4.Size = New System.Drawing.Size(34, 40)
        Me.btF4.TabIndex = 210
        Me.btF4.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF4, "Zeichnet die 4. Funktion")
        Me.btF4.UseVisualStyleBackColor = False
        '
        'btCF3
        '
        Me.btCF3.BackColor = System.Drawing.Color.Red
        Me.btCF3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF3.Location = New System.Drawing.Point(452, 230)
        Me.btCF3.Name = "btCF3"
        Me.btCF3.Size = New System.Drawing.Size(37, 40)
        Me.btCF3.TabIndex = 206
        Me.btCF3.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF3, "Löscht den 3. Funktionsstring")
        Me.btCF3.UseVisualStyleBackColor = False
        '
        'btF3
        '
        Me.btF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF3.Location = New System.Drawing.Point(413, 230)
        Me.btF3.Name = "btF3"
        Me.btF3.Size = New System.Drawing.Size(34, 40)
        Me.btF3.TabIndex = 205
        Me.btF3.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF3, "Zeichnet die 3. Funktion")
        Me.btF3.UseVisualStyleBackColor = False
        '
        'btCF2
        '
        Me.btCF2.BackColor = System.Drawing.Color.Red
        Me.btCF2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF2.Location = New System.Drawing.Point(452, 189)
        Me.btCF2.Name = "btCF2"
        Me.btCF2.Size = New System.Drawing.Size(37, 40)
        Me.btCF2.TabIndex = 201
        Me.btCF2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF2, "Löscht den 2. Funktionsstring")
        Me.btCF2.UseVisualStyleBackColor = False
        '
        'btF2
        '
        Me.btF2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF2.Location = New System.Drawing.Point(413, 189)
        Me.btF2.Name = "btF2"
        Me.btF2.Size = New System.Drawing.Size(34, 40)
        Me.btF2.TabIndex = 200
        Me.btF2.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF2, "Zeichnet die 2. Funktion")
        Me.btF2.UseVisualStyleBackColor = False
        '
        'btCF1
        '
        Me.btCF1.BackColor = System.Drawing.Color.Red
        Me.btCF1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF1.Location = New System.Drawing.Point(452, 148)
        Me.btCF1.Name = "btCF1"
        Me.btCF1.Size = New System.Drawing.Size(37, 40)
        Me.btCF1.TabIndex = 196
        Me.btCF1.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF1, "Löscht den 1. Funktionsstring")
        Me.btCF1.UseVisualStyleBackColor = False
        '
        'btF1
        '
        Me.btF1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF1.Location = New System.Drawing.Point(413, 148)
        Me.btF1.Name = "btF1"
        Me.btF1.Size = New System.Drawing.Size(34, 40)
        Me.btF1.TabIndex = 195
        Me.btF1.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF1, "Zeichnet die 1. Funktion")
        Me.btF1.UseVisualStyleBackColor = False
        '
        'btAlleZ
        '
        Me.btAlleZ.BackColor = System.Drawing.Color.Aqua
        Me.btAlleZ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAlleZ.Location = New System.Drawing.Point(365, 6)
        Me.btAlleZ.Name = "btAlleZ"
        Me.btAlleZ.Size = New System.Drawing.Size(34, 34)
        Me.btAlleZ.TabIndex = 328
        Me.btAlleZ.Text = "aZ"
        Me.ToolTip1.SetToolTip(Me.btAlleZ, "Zeichnet alle Funktionen neu")
        Me.btAlleZ.UseVisualStyleBackColor = False
        '
        'lblBG
        '
        Me.lblBG.BackColor = System.Drawing.Color.White
        Me.lblBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBG.Location = New System.Drawing.Point(495, 6)
        Me.lblBG.Name = "lblBG"
        Me.lblBG.Size = New System.Drawing.Size(620, 620)
        Me.lblBG.TabIndex = 188
        Me.lblBG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.lblBG, "Linksklick gibt die Koordinaten des angeklickten Punktes zurück. Rechtsklick vergr" &
        "ößert um den angeklickten Punkt herum um den Faktor 10.")
        '
        'btReset
        '
        Me.btReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btReset.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btReset.Location = New System.Drawing.Point(261, 6)
        Me.btReset.Name = "btReset"
        Me.btReset.Size = New System.Drawing.Size(34, 34)
        Me.btReset.TabIndex = 171
        Me.btReset.Text = "R"
        Me.ToolTip1.SetToolTip(Me.btReset, "Setzt die Vergrößerung auf 1 zurück.")
        Me.btReset.UseVisualStyleBackColor = False
        '
        'bt2
        '
        Me.bt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2.Location = New System.Drawing.Point(25, 580)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(22, 22)
        Me.bt2.TabIndex = 228
        Me.bt2.Text = "2"
        Me.bt2.UseVisualStyleBackColor = False
        '
        'bt1
        '
        Me.bt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1.Location = New System.Drawing.Point(3, 580)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(22, 22)
        Me.bt1.TabIndex = 227
        Me.bt1.Text = "1"
        Me.bt1.UseVisualStyleBackColor = False
        '
        'btKom
        '
        Me.btKom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btKom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKom.Location = New System.Drawing.Point(47, 602)
        Me.btKom.Name = "btKom"
        Me.btKom.Size = New System.Drawing.Size(22, 22)
        Me.btKom.TabIndex = 226
        Me.btKom.Text = "."
        Me.btKom.UseVisualStyleBackColor = False
        '
        'bt0
        '
        Me.bt0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt0.Location = New System.Drawing.Point(25, 602)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(22, 22)
        Me.bt0.TabIndex = 225
        Me.bt0.Text = "0"
        Me.bt0.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(4, 106)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(129, 27)
        Me.Label10.TabIndex = 191
        Me.Label10.Text = "Der gewählte Punkt         hat folgende Koordinaten:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(379, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 15)
        Me.Label1.TabIndex = 223
        Me.Label1.Text = "© SELVIRIO 2019"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btHelp
        '
        Me.btHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btHelp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHelp.Location = New System.Drawing.Point(413, 122)
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(76, 25)
        Me.btHelp.TabIndex = 222
        Me.btHelp.Text = "Hilfe"
        Me.btHelp.UseVisualStyleBackColor = False
        '
        'obF6
        '
        Me.obF6.AutoSize = True
        Me.obF6.Location = New System.Drawing.Point(10, 365)
        Me.obF6.Name = "obF6"
        Me.obF6.Size = New System.Drawing.Size(14, 13)
        Me.obF6.TabIndex = 218
        Me.obF6.UseVisualStyleBackColor = True
        '
        'obF5
        '
        Me.obF5.AutoSize = True
        Me.obF5.Location = New System.Drawing.Point(10, 325)
        Me.obF5.Name = "obF5"
        Me.obF5.Size = New System.Drawing.Size(14, 13)
        Me.obF5.TabIndex = 213
        Me.obF5.UseVisualStyleBackColor = True
        '
        'obF4
        '
        Me.obF4.AutoSize = True
        Me.obF4.Location = New System.Drawing.Point(10, 284)
        Me.obF4.Name = "obF4"
        Me.obF4.Size = New System.Drawing.Size(14, 13)
        Me.obF4.TabIndex = 208
        Me.obF4.UseVisualStyleBackColor = True
        '
        'obF3
        '
        Me.obF3.AutoSize = True
        Me.obF3.Location = New System.Drawing.Point(10, 243)
        Me.obF3.Name = "obF3"
        Me.obF3.Size = New System.Drawing.Size(14, 13)
        Me.obF3.TabIndex = 203
        Me.obF3.UseVisualStyleBackColor = True
        '
        'obF2
        '
        Me.obF2.AutoSize = True
        Me.obF2.Location = New System.Drawing.Point(10, 203)
        Me.obF2.Name = "obF2"
        Me.obF2.Size = New System.Drawing.Size(14, 13)
        Me.obF2.TabIndex = 198
        Me.obF2.UseVisualStyleBackColor = True
        '
        'obF1
        '
        Me.obF1.AutoSize = True
        Me.obF1.Checked = True
        Me.obF1.Location = New System.Drawing.Point(10, 163)
        Me.obF1.Name = "obF1"
        Me.obF1.Size = New System.Drawing.Size(14, 13)
        Me.obF1.TabIndex = 193
        Me.obF1.TabStop = True
        Me.obF1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(2, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 22)
        Me.Label11.TabIndex = 192
        Me.Label11.Text = "Funktionsfelder:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPo
        '
        Me.lblPo.Location = New System.Drawing.Point(130, 107)
        Me.lblPo.Name = "lblPo"
        Me.lblPo.Size = New System.Drawing.Size(228, 15)
        Me.lblPo.TabIndex = 190
        '
        'lblZoom
        '
        Me.lblZoom.Location = New System.Drawing.Point(296, 25)
        Me.lblZoom.Name = "lblZoom"
        Me.lblZoom.Size = New System.Drawing.Size(68, 13)
        Me.lblZoom.TabIndex = 187
        Me.lblZoom.Text = "1"
        Me.lblZoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZ
        '
        Me.lblZ.Location = New System.Drawing.Point(296, 11)
        Me.lblZ.Name = "lblZ"
        Me.lblZ.Size = New System.Drawing.Size(68, 13)
        Me.lblZ.TabIndex = 186
        Me.lblZ.Text = "Zoomfaktor"
        Me.lblZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(220, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 185
        Me.Label8.Text = "Hilfsl.:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(327, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 14)
        Me.Label6.TabIndex = 183
        Me.Label6.Text = "Y-Abst.:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(220, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 181
        Me.Label7.Text = "X-Abst.:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(124, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 178
        Me.Label4.Text = "<=y<="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(0, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 176
        Me.Label5.Text = "Werteber.:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(125, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 15)
        Me.Label3.TabIndex = 174
        Me.Label3.Text = "<=x<="
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(0, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 172
        Me.Label2.Text = "Def.Bereich:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(1, 421)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 16)
        Me.Label18.TabIndex = 311
        Me.Label18.Text = "Ergebnis:"
        '
        'lblWarten
        '
        Me.lblWarten.AutoSize = True
        Me.lblWarten.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarten.ForeColor = System.Drawing.Color.Red
        Me.lblWarten.Location = New System.Drawing.Point(155, 126)
        Me.lblWarten.Name = "lblWarten"
        Me.lblWarten.Size = New System.Drawing.Size(112, 19)
        Me.lblWarten.TabIndex = 329
        Me.lblWarten.Text = "Bitte warten..."
        Me.lblWarten.Visible = False
        '
        'frmFunktionen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1121, 636)
        Me.Controls.Add(Me.txtPG)
        Me.Controls.Add(Me.txtPD)
        Me.Controls.Add(Me.txtPB)
        Me.Controls.Add(Me.lblWarten)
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
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.btCX)
        Me.Controls.Add(Me.rbF)
        Me.Controls.Add(Me.txtPF)
        Me.Controls.Add(Me.btCF)
        Me.Controls.Add(Me.rbC)
        Me.Controls.Add(Me.txtPC)
        Me.Controls.Add(Me.btCC)
        Me.Controls.Add(Me.rbA)
        Me.Controls.Add(Me.txtPA)
        Me.Controls.Add(Me.btCA)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btCG)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btCD)
        Me.Controls.Add(Me.rbB)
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
        Me.Controls.Add(Me.lblZoom)
        Me.Controls.Add(Me.lblZ)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtYA)
        Me.Controls.Add(Me.txtXA)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btHilfslinien)
        Me.Controls.Add(Me.txtIY2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtIY1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtIX2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblFHA)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.btReset)
        Me.Controls.Add(Me.lblHGF)
        Me.Controls.Add(Me.cbAHC)
        Me.Controls.Add(Me.cbBackC)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.rbG)
        Me.Controls.Add(Me.rbD)
        Me.Controls.Add(Me.Label9)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1137, 675)
        Me.Name = "frmFunktionen"
        Me.Text = "Berechnet beliebige mathematische Ausdrücke und Funktionen und stellt Funktionen" &
    " grafisch dar"
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
