Partial Class frmIntegral
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIntegral))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btCFkt = New System.Windows.Forms.Button()
        Me.btCFKTStore = New System.Windows.Forms.Button()
        Me.cbFunktionen = New System.Windows.Forms.ComboBox()
        Me.lblErgebnis = New System.Windows.Forms.TextBox()
        Me.txtF = New System.Windows.Forms.TextBox()
        Me.txtX = New System.Windows.Forms.TextBox()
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
        Me.btCB = New System.Windows.Forms.Button()
        Me.btFKTStore = New System.Windows.Forms.Button()
        Me.btHilfe = New System.Windows.Forms.Button()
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
        Me.txtErgebnisIntegral = New System.Windows.Forms.TextBox()
        Me.lblFX0 = New System.Windows.Forms.Label()
        Me.lblFX1 = New System.Windows.Forms.Label()
        Me.btCUG = New System.Windows.Forms.Button()
        Me.btCOG = New System.Windows.Forms.Button()
        Me.btF1 = New System.Windows.Forms.Button()
        Me.cbSteps = New System.Windows.Forms.ComboBox()
        Me.btGleich = New System.Windows.Forms.Button()
        Me.btC = New System.Windows.Forms.Button()
        Me.btCF1 = New System.Windows.Forms.Button()
        Me.cbAbsolut = New System.Windows.Forms.CheckBox()
        Me.lblBG = New System.Windows.Forms.PictureBox()
        Me.btReset = New System.Windows.Forms.Button()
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
        Me.Label19 = New System.Windows.Forms.Label()
        Me.rbX = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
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
        Me.rbB = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtX0 = New System.Windows.Forms.TextBox()
        Me.txtX1 = New System.Windows.Forms.TextBox()
        Me.rbUG = New System.Windows.Forms.RadioButton()
        Me.rbOG = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblWarten = New System.Windows.Forms.Label()
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btCFkt
        '
        Me.btCFkt.BackColor = System.Drawing.Color.Red
        Me.btCFkt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCFkt.Location = New System.Drawing.Point(401, 5)
        Me.btCFkt.Name = "btCFkt"
        Me.btCFkt.Size = New System.Drawing.Size(34, 34)
        Me.btCFkt.TabIndex = 488
        Me.btCFkt.Text = "CF"
        Me.ToolTip1.SetToolTip(Me.btCFkt, "Löscht alle Funktionsbilder")
        Me.btCFkt.UseVisualStyleBackColor = False
        '
        'btCFKTStore
        '
        Me.btCFKTStore.BackColor = System.Drawing.Color.Fuchsia
        Me.btCFKTStore.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCFKTStore.Location = New System.Drawing.Point(447, 296)
        Me.btCFKTStore.Name = "btCFKTStore"
        Me.btCFKTStore.Size = New System.Drawing.Size(37, 28)
        Me.btCFKTStore.TabIndex = 475
        Me.btCFKTStore.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCFKTStore, "Löscht die aktuell ausgewählte Funktion")
        Me.btCFKTStore.UseVisualStyleBackColor = False
        '
        'cbFunktionen
        '
        Me.cbFunktionen.BackColor = System.Drawing.Color.Silver
        Me.cbFunktionen.FormattingEnabled = True
        Me.cbFunktionen.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0,5", "0,25", "0,1", "0,01", "0,001", "0,0001", "2Pi", "1Pi", "Pi/2", "Pi/3", "Pi/4", "Pi/6"})
        Me.cbFunktionen.Location = New System.Drawing.Point(73, 303)
        Me.cbFunktionen.Name = "cbFunktionen"
        Me.cbFunktionen.Size = New System.Drawing.Size(368, 21)
        Me.cbFunktionen.TabIndex = 473
        Me.ToolTip1.SetToolTip(Me.cbFunktionen, "Auswahlfenster für gespeicherte Funktionen")
        '
        'lblErgebnis
        '
        Me.lblErgebnis.BackColor = System.Drawing.Color.Silver
        Me.lblErgebnis.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErgebnis.Location = New System.Drawing.Point(73, 351)
        Me.lblErgebnis.Name = "lblErgebnis"
        Me.lblErgebnis.Size = New System.Drawing.Size(178, 20)
        Me.lblErgebnis.TabIndex = 471
        Me.ToolTip1.SetToolTip(Me.lblErgebnis, "Ergebniszeile. Doppelklick überträgt den Inhalt in das X-Feld")
        '
        'txtF
        '
        Me.txtF.BackColor = System.Drawing.Color.Silver
        Me.txtF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF.Location = New System.Drawing.Point(1, 375)
        Me.txtF.Multiline = True
        Me.txtF.Name = "txtF"
        Me.txtF.Size = New System.Drawing.Size(249, 164)
        Me.txtF.TabIndex = 470
        Me.ToolTip1.SetToolTip(Me.txtF, "Bearbeitungsfenster. Doppelklick überträgt den Text in das Funktionsfeld")
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.Silver
        Me.txtX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(291, 497)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(168, 20)
        Me.txtX.TabIndex = 467
        Me.ToolTip1.SetToolTip(Me.txtX, "Variable X")
        '
        'btCX
        '
        Me.btCX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCX.Location = New System.Drawing.Point(462, 495)
        Me.btCX.Name = "btCX"
        Me.btCX.Size = New System.Drawing.Size(22, 22)
        Me.btCX.TabIndex = 466
        Me.btCX.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCX, "Löscht den Wert X ")
        Me.btCX.UseVisualStyleBackColor = False
        '
        'txtPF
        '
        Me.txtPF.BackColor = System.Drawing.Color.Silver
        Me.txtPF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPF.Location = New System.Drawing.Point(291, 450)
        Me.txtPF.Name = "txtPF"
        Me.txtPF.Size = New System.Drawing.Size(168, 20)
        Me.txtPF.TabIndex = 463
        Me.ToolTip1.SetToolTip(Me.txtPF, "Parameter F")
        '
        'btCF
        '
        Me.btCF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF.Location = New System.Drawing.Point(462, 449)
        Me.btCF.Name = "btCF"
        Me.btCF.Size = New System.Drawing.Size(22, 22)
        Me.btCF.TabIndex = 462
        Me.btCF.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF, "Löscht den Parameter F")
        Me.btCF.UseVisualStyleBackColor = False
        '
        'txtPC
        '
        Me.txtPC.BackColor = System.Drawing.Color.Silver
        Me.txtPC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPC.Location = New System.Drawing.Point(291, 402)
        Me.txtPC.Name = "txtPC"
        Me.txtPC.Size = New System.Drawing.Size(168, 20)
        Me.txtPC.TabIndex = 459
        Me.ToolTip1.SetToolTip(Me.txtPC, "Parameter C")
        '
        'btCC
        '
        Me.btCC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCC.Location = New System.Drawing.Point(462, 401)
        Me.btCC.Name = "btCC"
        Me.btCC.Size = New System.Drawing.Size(22, 22)
        Me.btCC.TabIndex = 458
        Me.btCC.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCC, "Löscht den Parameter C")
        Me.btCC.UseVisualStyleBackColor = False
        '
        'txtPA
        '
        Me.txtPA.BackColor = System.Drawing.Color.Silver
        Me.txtPA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPA.Location = New System.Drawing.Point(291, 351)
        Me.txtPA.Name = "txtPA"
        Me.txtPA.Size = New System.Drawing.Size(168, 20)
        Me.txtPA.TabIndex = 455
        Me.ToolTip1.SetToolTip(Me.txtPA, "Parameter A")
        '
        'btCA
        '
        Me.btCA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCA.Location = New System.Drawing.Point(462, 349)
        Me.btCA.Name = "btCA"
        Me.btCA.Size = New System.Drawing.Size(22, 22)
        Me.btCA.TabIndex = 454
        Me.btCA.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCA, "Löscht den Parameter A")
        Me.btCA.UseVisualStyleBackColor = False
        '
        'txtPG
        '
        Me.txtPG.BackColor = System.Drawing.Color.Silver
        Me.txtPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPG.Location = New System.Drawing.Point(291, 473)
        Me.txtPG.Name = "txtPG"
        Me.txtPG.Size = New System.Drawing.Size(168, 20)
        Me.txtPG.TabIndex = 451
        Me.ToolTip1.SetToolTip(Me.txtPG, "Parameter G")
        '
        'btCG
        '
        Me.btCG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCG.Location = New System.Drawing.Point(462, 471)
        Me.btCG.Name = "btCG"
        Me.btCG.Size = New System.Drawing.Size(22, 22)
        Me.btCG.TabIndex = 450
        Me.btCG.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCG, "Löscht den Parameter G")
        Me.btCG.UseVisualStyleBackColor = False
        '
        'txtPD
        '
        Me.txtPD.BackColor = System.Drawing.Color.Silver
        Me.txtPD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPD.Location = New System.Drawing.Point(291, 426)
        Me.txtPD.Name = "txtPD"
        Me.txtPD.Size = New System.Drawing.Size(168, 20)
        Me.txtPD.TabIndex = 447
        Me.ToolTip1.SetToolTip(Me.txtPD, "Parameter D")
        '
        'btCD
        '
        Me.btCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCD.Location = New System.Drawing.Point(462, 424)
        Me.btCD.Name = "btCD"
        Me.btCD.Size = New System.Drawing.Size(22, 22)
        Me.btCD.TabIndex = 446
        Me.btCD.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCD, "Löscht den Parameter D")
        Me.btCD.UseVisualStyleBackColor = False
        '
        'txtPB
        '
        Me.txtPB.BackColor = System.Drawing.Color.Silver
        Me.txtPB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPB.Location = New System.Drawing.Point(291, 377)
        Me.txtPB.Name = "txtPB"
        Me.txtPB.Size = New System.Drawing.Size(168, 20)
        Me.txtPB.TabIndex = 443
        Me.ToolTip1.SetToolTip(Me.txtPB, "Parameter B")
        '
        'btCB
        '
        Me.btCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCB.Location = New System.Drawing.Point(462, 375)
        Me.btCB.Name = "btCB"
        Me.btCB.Size = New System.Drawing.Size(22, 22)
        Me.btCB.TabIndex = 420
        Me.btCB.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCB, "Löscht den Parameter B")
        Me.btCB.UseVisualStyleBackColor = False
        '
        'btFKTStore
        '
        Me.btFKTStore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btFKTStore.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFKTStore.Location = New System.Drawing.Point(292, 327)
        Me.btFKTStore.Name = "btFKTStore"
        Me.btFKTStore.Size = New System.Drawing.Size(192, 22)
        Me.btFKTStore.TabIndex = 417
        Me.btFKTStore.Text = "Speichern"
        Me.ToolTip1.SetToolTip(Me.btFKTStore, "Speichert die Funktion im Feld links")
        Me.btFKTStore.UseVisualStyleBackColor = False
        '
        'btHilfe
        '
        Me.btHilfe.BackColor = System.Drawing.Color.Silver
        Me.btHilfe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHilfe.Location = New System.Drawing.Point(1, 606)
        Me.btHilfe.Name = "btHilfe"
        Me.btHilfe.Size = New System.Drawing.Size(22, 22)
        Me.btHilfe.TabIndex = 385
        Me.btHilfe.Text = "?"
        Me.ToolTip1.SetToolTip(Me.btHilfe, "Ruft die interne Hilfe auf")
        Me.btHilfe.UseVisualStyleBackColor = False
        '
        'txtFKT1
        '
        Me.txtFKT1.BackColor = System.Drawing.Color.Silver
        Me.txtFKT1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT1.Location = New System.Drawing.Point(73, 192)
        Me.txtFKT1.Multiline = True
        Me.txtFKT1.Name = "txtFKT1"
        Me.txtFKT1.Size = New System.Drawing.Size(364, 40)
        Me.txtFKT1.TabIndex = 355
        Me.txtFKT1.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtFKT1, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF1
        '
        Me.lblF1.BackColor = System.Drawing.Color.Red
        Me.lblF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF1.ForeColor = System.Drawing.Color.Black
        Me.lblF1.Location = New System.Drawing.Point(61, 192)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Size = New System.Drawing.Size(10, 40)
        Me.lblF1.TabIndex = 350
        Me.ToolTip1.SetToolTip(Me.lblF1, "Farbe der Funktion")
        '
        'txtYA
        '
        Me.txtYA.FormattingEnabled = True
        Me.txtYA.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0,5", "0,25", "0,1", "0,05", "0,01", "2Pi", "1Pi", "Pi/2", "Pi/3", "Pi/4", "Pi/6"})
        Me.txtYA.Location = New System.Drawing.Point(373, 62)
        Me.txtYA.Name = "txtYA"
        Me.txtYA.Size = New System.Drawing.Size(61, 21)
        Me.txtYA.TabIndex = 345
        Me.txtYA.Text = "1"
        Me.ToolTip1.SetToolTip(Me.txtYA, "Abstand der Hilfslinien in y-Richtung")
        '
        'txtXA
        '
        Me.txtXA.FormattingEnabled = True
        Me.txtXA.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0,5", "0,25", "0,1", "0,05", "0,01", "2Pi", "1Pi", "Pi/2", "Pi/3", "Pi/4", "Pi/6"})
        Me.txtXA.Location = New System.Drawing.Point(263, 62)
        Me.txtXA.Name = "txtXA"
        Me.txtXA.Size = New System.Drawing.Size(67, 21)
        Me.txtXA.TabIndex = 343
        Me.txtXA.Text = "1"
        Me.ToolTip1.SetToolTip(Me.txtXA, "Abstand der Hilfslinien in x-Richtung")
        '
        'btHilfslinien
        '
        Me.btHilfslinien.Location = New System.Drawing.Point(263, 40)
        Me.btHilfslinien.Name = "btHilfslinien"
        Me.btHilfslinien.Size = New System.Drawing.Size(172, 22)
        Me.btHilfslinien.TabIndex = 341
        Me.btHilfslinien.Text = "Hilfslinien AUS"
        Me.ToolTip1.SetToolTip(Me.btHilfslinien, "Schaltet die Hilfslinien und Achsen ein und aus und löcht die Funktionsbilder")
        Me.btHilfslinien.UseVisualStyleBackColor = True
        '
        'txtIY2
        '
        Me.txtIY2.FormattingEnabled = True
        Me.txtIY2.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIY2.Location = New System.Drawing.Point(167, 62)
        Me.txtIY2.Name = "txtIY2"
        Me.txtIY2.Size = New System.Drawing.Size(54, 21)
        Me.txtIY2.TabIndex = 340
        Me.txtIY2.Text = "10"
        Me.ToolTip1.SetToolTip(Me.txtIY2, "Obere Y-Grenze der Zeichenfläche")
        '
        'txtIY1
        '
        Me.txtIY1.FormattingEnabled = True
        Me.txtIY1.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIY1.Location = New System.Drawing.Point(66, 62)
        Me.txtIY1.Name = "txtIY1"
        Me.txtIY1.Size = New System.Drawing.Size(60, 21)
        Me.txtIY1.TabIndex = 338
        Me.txtIY1.Text = "-10"
        Me.ToolTip1.SetToolTip(Me.txtIY1, "Untere Y-Grenze der Zeichenfläche")
        '
        'txtIX2
        '
        Me.txtIX2.FormattingEnabled = True
        Me.txtIX2.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIX2.Location = New System.Drawing.Point(167, 40)
        Me.txtIX2.Name = "txtIX2"
        Me.txtIX2.Size = New System.Drawing.Size(54, 21)
        Me.txtIX2.TabIndex = 336
        Me.txtIX2.Text = "10"
        Me.ToolTip1.SetToolTip(Me.txtIX2, "Obere X-Grenze der Zeichenfläche")
        '
        'lblFHA
        '
        Me.lblFHA.BackColor = System.Drawing.Color.Black
        Me.lblFHA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHA.ForeColor = System.Drawing.Color.Black
        Me.lblFHA.Location = New System.Drawing.Point(244, 5)
        Me.lblFHA.Name = "lblFHA"
        Me.lblFHA.Size = New System.Drawing.Size(12, 34)
        Me.lblFHA.TabIndex = 331
        Me.ToolTip1.SetToolTip(Me.lblFHA, "Farbe der Achsen und Hilfslinienlinien")
        '
        'txtIX1
        '
        Me.txtIX1.FormattingEnabled = True
        Me.txtIX1.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIX1.Location = New System.Drawing.Point(66, 40)
        Me.txtIX1.Name = "txtIX1"
        Me.txtIX1.Size = New System.Drawing.Size(60, 21)
        Me.txtIX1.TabIndex = 334
        Me.txtIX1.Text = "-10"
        Me.ToolTip1.SetToolTip(Me.txtIX1, "Untere X-Grenze der Zeichenfläche")
        '
        'lblHGF
        '
        Me.lblHGF.BackColor = System.Drawing.Color.White
        Me.lblHGF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHGF.Location = New System.Drawing.Point(114, 5)
        Me.lblHGF.Name = "lblHGF"
        Me.lblHGF.Size = New System.Drawing.Size(12, 34)
        Me.lblHGF.TabIndex = 330
        Me.ToolTip1.SetToolTip(Me.lblHGF, "Hintergrundfarbe der Zeichenfläche")
        '
        'cbAHC
        '
        Me.cbAHC.Location = New System.Drawing.Point(132, 5)
        Me.cbAHC.Name = "cbAHC"
        Me.cbAHC.Size = New System.Drawing.Size(108, 34)
        Me.cbAHC.TabIndex = 329
        Me.cbAHC.Text = "Farbe der Achsen und Hilfslinien"
        Me.ToolTip1.SetToolTip(Me.cbAHC, "Farbe der Achsen und Hilfslinien")
        Me.cbAHC.UseVisualStyleBackColor = True
        '
        'cbBackC
        '
        Me.cbBackC.Location = New System.Drawing.Point(5, 5)
        Me.cbBackC.Name = "cbBackC"
        Me.cbBackC.Size = New System.Drawing.Size(104, 34)
        Me.cbBackC.TabIndex = 328
        Me.cbBackC.Text = "Hintergrundfarbe der Zeichenfläche"
        Me.ToolTip1.SetToolTip(Me.cbBackC, "Hintergrundfarbe der Zeichenfläche")
        Me.cbBackC.UseVisualStyleBackColor = True
        '
        'txtErgebnisIntegral
        '
        Me.txtErgebnisIntegral.BackColor = System.Drawing.Color.Silver
        Me.txtErgebnisIntegral.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErgebnisIntegral.Location = New System.Drawing.Point(73, 272)
        Me.txtErgebnisIntegral.Multiline = True
        Me.txtErgebnisIntegral.Name = "txtErgebnisIntegral"
        Me.txtErgebnisIntegral.Size = New System.Drawing.Size(286, 26)
        Me.txtErgebnisIntegral.TabIndex = 499
        Me.txtErgebnisIntegral.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtErgebnisIntegral, "Doppelklick überträgt das Integrationsergebnis in das Bearbeitungsfenster")
        '
        'lblFX0
        '
        Me.lblFX0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblFX0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFX0.ForeColor = System.Drawing.Color.Black
        Me.lblFX0.Location = New System.Drawing.Point(37, 246)
        Me.lblFX0.Name = "lblFX0"
        Me.lblFX0.Size = New System.Drawing.Size(10, 20)
        Me.lblFX0.TabIndex = 500
        Me.ToolTip1.SetToolTip(Me.lblFX0, "Farbe der unteren Integratiosgrenze")
        '
        'lblFX1
        '
        Me.lblFX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblFX1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFX1.ForeColor = System.Drawing.Color.Black
        Me.lblFX1.Location = New System.Drawing.Point(36, 153)
        Me.lblFX1.Name = "lblFX1"
        Me.lblFX1.Size = New System.Drawing.Size(10, 22)
        Me.lblFX1.TabIndex = 501
        Me.ToolTip1.SetToolTip(Me.lblFX1, "Farbe der oberen Integrationsgrenze")
        '
        'btCUG
        '
        Me.btCUG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCUG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCUG.Location = New System.Drawing.Point(141, 245)
        Me.btCUG.Name = "btCUG"
        Me.btCUG.Size = New System.Drawing.Size(20, 22)
        Me.btCUG.TabIndex = 503
        Me.btCUG.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCUG, "Löscht die untere Integrationsgrenze")
        Me.btCUG.UseVisualStyleBackColor = False
        '
        'btCOG
        '
        Me.btCOG.AllowDrop = True
        Me.btCOG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCOG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCOG.Location = New System.Drawing.Point(142, 153)
        Me.btCOG.Name = "btCOG"
        Me.btCOG.Size = New System.Drawing.Size(20, 22)
        Me.btCOG.TabIndex = 504
        Me.btCOG.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCOG, "Löscht die obere Integrationsgrenze")
        Me.btCOG.UseVisualStyleBackColor = False
        '
        'btF1
        '
        Me.btF1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF1.Location = New System.Drawing.Point(359, 235)
        Me.btF1.Name = "btF1"
        Me.btF1.Size = New System.Drawing.Size(34, 32)
        Me.btF1.TabIndex = 356
        Me.btF1.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btF1, "Zeichnet die Funktion und berechnet das bestimmte Integral (falls die Grenzen ange" &
        "geben sind)")
        Me.btF1.UseVisualStyleBackColor = False
        '
        'cbSteps
        '
        Me.cbSteps.FormattingEnabled = True
        Me.cbSteps.Items.AddRange(New Object() {"500", "1000", "2000", "2500", "5000", "10000"})
        Me.cbSteps.Location = New System.Drawing.Point(355, 153)
        Me.cbSteps.Name = "cbSteps"
        Me.cbSteps.Size = New System.Drawing.Size(59, 21)
        Me.cbSteps.TabIndex = 497
        Me.cbSteps.Text = "5000"
        Me.ToolTip1.SetToolTip(Me.cbSteps, "Integrationsintervall auswählen (5000 ist ein guter Wert)")
        '
        'btGleich
        '
        Me.btGleich.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btGleich.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGleich.Location = New System.Drawing.Point(285, 584)
        Me.btGleich.Name = "btGleich"
        Me.btGleich.Size = New System.Drawing.Size(57, 44)
        Me.btGleich.TabIndex = 477
        Me.btGleich.Text = "="
        Me.ToolTip1.SetToolTip(Me.btGleich, "Berechnet die Funktion im Eingabefeld an der Stelle X")
        Me.btGleich.UseVisualStyleBackColor = False
        '
        'btC
        '
        Me.btC.BackColor = System.Drawing.Color.Red
        Me.btC.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btC.Location = New System.Drawing.Point(307, 540)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(35, 44)
        Me.btC.TabIndex = 476
        Me.btC.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btC, "Löscht das Einabefeld  und das Ergebnis der Berechnung")
        Me.btC.UseVisualStyleBackColor = False
        '
        'btCF1
        '
        Me.btCF1.BackColor = System.Drawing.Color.Red
        Me.btCF1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF1.Location = New System.Drawing.Point(400, 234)
        Me.btCF1.Name = "btCF1"
        Me.btCF1.Size = New System.Drawing.Size(37, 32)
        Me.btCF1.TabIndex = 357
        Me.btCF1.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF1, "Löscht die Funktion und das Ergebnis der Integration")
        Me.btCF1.UseVisualStyleBackColor = False
        '
        'cbAbsolut
        '
        Me.cbAbsolut.AutoSize = True
        Me.cbAbsolut.Location = New System.Drawing.Point(338, 245)
        Me.cbAbsolut.Name = "cbAbsolut"
        Me.cbAbsolut.Size = New System.Drawing.Size(15, 14)
        Me.cbAbsolut.TabIndex = 505
        Me.ToolTip1.SetToolTip(Me.cbAbsolut, "Wenn gesetzt, dann absolute Fläche")
        Me.cbAbsolut.UseVisualStyleBackColor = True
        '
        'lblBG
        '
        Me.lblBG.BackColor = System.Drawing.Color.White
        Me.lblBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBG.Location = New System.Drawing.Point(489, 8)
        Me.lblBG.Name = "lblBG"
        Me.lblBG.Size = New System.Drawing.Size(620, 620)
        Me.lblBG.TabIndex = 349
        Me.lblBG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.lblBG, "Linksklick gibt die Koordinaten des angeklickten Punktes zurück. Rechtsklick verg" &
        "rößert um den angeklickten Punkt herum um den Faktor 10.")
        '
        'btReset
        '
        Me.btReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btReset.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btReset.Location = New System.Drawing.Point(260, 5)
        Me.btReset.Name = "btReset"
        Me.btReset.Size = New System.Drawing.Size(34, 34)
        Me.btReset.TabIndex = 332
        Me.btReset.Text = "R"
        Me.ToolTip1.SetToolTip(Me.btReset, "Setzt die Vergrößerung auf 1 zurück.")
        Me.btReset.UseVisualStyleBackColor = False
        '
        'txtStrich
        '
        Me.txtStrich.FormattingEnabled = True
        Me.txtStrich.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.txtStrich.Location = New System.Drawing.Point(355, 129)
        Me.txtStrich.Name = "txtStrich"
        Me.txtStrich.Size = New System.Drawing.Size(38, 21)
        Me.txtStrich.TabIndex = 485
        Me.txtStrich.Text = "2"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(271, 127)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 22)
        Me.Label21.TabIndex = 487
        Me.Label21.Text = "Strichstärke:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIntervall
        '
        Me.txtIntervall.FormattingEnabled = True
        Me.txtIntervall.Items.AddRange(New Object() {"500", "1000", "2000", "3000", "4000", "5000"})
        Me.txtIntervall.Location = New System.Drawing.Point(213, 129)
        Me.txtIntervall.Name = "txtIntervall"
        Me.txtIntervall.Size = New System.Drawing.Size(51, 21)
        Me.txtIntervall.TabIndex = 484
        Me.txtIntervall.Text = "1000"
        Me.txtIntervall.Visible = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(146, 127)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 22)
        Me.Label20.TabIndex = 486
        Me.Label20.Text = "Intervalle:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Visible = False
        '
        'btPid6
        '
        Me.btPid6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid6.Location = New System.Drawing.Point(446, 562)
        Me.btPid6.Name = "btPid6"
        Me.btPid6.Size = New System.Drawing.Size(38, 22)
        Me.btPid6.TabIndex = 441
        Me.btPid6.Text = "Pi/6"
        Me.btPid6.UseVisualStyleBackColor = False
        '
        'btVarB
        '
        Me.btVarB.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarB.Location = New System.Drawing.Point(285, 540)
        Me.btVarB.Name = "btVarB"
        Me.btVarB.Size = New System.Drawing.Size(22, 22)
        Me.btVarB.TabIndex = 483
        Me.btVarB.Text = "B"
        Me.btVarB.UseVisualStyleBackColor = False
        '
        'btVarA
        '
        Me.btVarA.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarA.Location = New System.Drawing.Point(263, 540)
        Me.btVarA.Name = "btVarA"
        Me.btVarA.Size = New System.Drawing.Size(22, 22)
        Me.btVarA.TabIndex = 482
        Me.btVarA.Text = "A"
        Me.btVarA.UseVisualStyleBackColor = False
        '
        'btVarD
        '
        Me.btVarD.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarD.Location = New System.Drawing.Point(285, 562)
        Me.btVarD.Name = "btVarD"
        Me.btVarD.Size = New System.Drawing.Size(22, 22)
        Me.btVarD.TabIndex = 481
        Me.btVarD.Text = "D"
        Me.btVarD.UseVisualStyleBackColor = False
        '
        'btVarC
        '
        Me.btVarC.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarC.Location = New System.Drawing.Point(263, 562)
        Me.btVarC.Name = "btVarC"
        Me.btVarC.Size = New System.Drawing.Size(22, 22)
        Me.btVarC.TabIndex = 480
        Me.btVarC.Text = "C"
        Me.btVarC.UseVisualStyleBackColor = False
        '
        'btVarG
        '
        Me.btVarG.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarG.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarG.Location = New System.Drawing.Point(263, 606)
        Me.btVarG.Name = "btVarG"
        Me.btVarG.Size = New System.Drawing.Size(22, 22)
        Me.btVarG.TabIndex = 479
        Me.btVarG.Text = "G"
        Me.btVarG.UseVisualStyleBackColor = False
        '
        'btVarF
        '
        Me.btVarF.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarF.Location = New System.Drawing.Point(263, 584)
        Me.btVarF.Name = "btVarF"
        Me.btVarF.Size = New System.Drawing.Size(22, 22)
        Me.btVarF.TabIndex = 478
        Me.btVarF.Tag = ""
        Me.btVarF.Text = "F"
        Me.btVarF.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(0, 300)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(75, 28)
        Me.Label19.TabIndex = 474
        Me.Label19.Text = "Gespeicherte Funktionen:"
        '
        'rbX
        '
        Me.rbX.AutoSize = True
        Me.rbX.Location = New System.Drawing.Point(258, 500)
        Me.rbX.Name = "rbX"
        Me.rbX.Size = New System.Drawing.Size(14, 13)
        Me.rbX.TabIndex = 469
        Me.rbX.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(270, 500)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 14)
        Me.Label17.TabIndex = 468
        Me.Label17.Text = "X="
        '
        'rbF
        '
        Me.rbF.AutoSize = True
        Me.rbF.Location = New System.Drawing.Point(258, 454)
        Me.rbF.Name = "rbF"
        Me.rbF.Size = New System.Drawing.Size(14, 13)
        Me.rbF.TabIndex = 465
        Me.rbF.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(270, 453)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 14)
        Me.Label14.TabIndex = 464
        Me.Label14.Text = "F="
        '
        'rbC
        '
        Me.rbC.AutoSize = True
        Me.rbC.Location = New System.Drawing.Point(258, 406)
        Me.rbC.Name = "rbC"
        Me.rbC.Size = New System.Drawing.Size(14, 13)
        Me.rbC.TabIndex = 461
        Me.rbC.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(270, 405)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 14)
        Me.Label15.TabIndex = 460
        Me.Label15.Text = "C="
        '
        'rbA
        '
        Me.rbA.AutoSize = True
        Me.rbA.Location = New System.Drawing.Point(258, 355)
        Me.rbA.Name = "rbA"
        Me.rbA.Size = New System.Drawing.Size(14, 13)
        Me.rbA.TabIndex = 457
        Me.rbA.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(270, 354)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 14)
        Me.Label16.TabIndex = 456
        Me.Label16.Text = "A="
        '
        'rbG
        '
        Me.rbG.AutoSize = True
        Me.rbG.Location = New System.Drawing.Point(258, 477)
        Me.rbG.Name = "rbG"
        Me.rbG.Size = New System.Drawing.Size(14, 13)
        Me.rbG.TabIndex = 453
        Me.rbG.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(270, 476)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 14)
        Me.Label13.TabIndex = 452
        Me.Label13.Text = "G="
        '
        'rbD
        '
        Me.rbD.AutoSize = True
        Me.rbD.Location = New System.Drawing.Point(258, 430)
        Me.rbD.Name = "rbD"
        Me.rbD.Size = New System.Drawing.Size(14, 13)
        Me.rbD.TabIndex = 449
        Me.rbD.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(270, 429)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 14)
        Me.Label12.TabIndex = 448
        Me.Label12.Text = "D="
        '
        'rbB
        '
        Me.rbB.AutoSize = True
        Me.rbB.Location = New System.Drawing.Point(258, 382)
        Me.rbB.Name = "rbB"
        Me.rbB.Size = New System.Drawing.Size(14, 13)
        Me.rbB.TabIndex = 445
        Me.rbB.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(270, 380)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 14)
        Me.Label9.TabIndex = 444
        Me.Label9.Text = "B="
        '
        'btPid4
        '
        Me.btPid4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid4.Location = New System.Drawing.Point(408, 562)
        Me.btPid4.Name = "btPid4"
        Me.btPid4.Size = New System.Drawing.Size(38, 22)
        Me.btPid4.TabIndex = 442
        Me.btPid4.Text = "Pi/4"
        Me.btPid4.UseVisualStyleBackColor = False
        '
        'bt2Pi
        '
        Me.bt2Pi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt2Pi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2Pi.Location = New System.Drawing.Point(446, 518)
        Me.bt2Pi.Name = "bt2Pi"
        Me.bt2Pi.Size = New System.Drawing.Size(38, 22)
        Me.bt2Pi.TabIndex = 440
        Me.bt2Pi.Text = "2Pi"
        Me.bt2Pi.UseVisualStyleBackColor = False
        '
        'btPiPi
        '
        Me.btPiPi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPiPi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPiPi.Location = New System.Drawing.Point(408, 518)
        Me.btPiPi.Name = "btPiPi"
        Me.btPiPi.Size = New System.Drawing.Size(38, 22)
        Me.btPiPi.TabIndex = 439
        Me.btPiPi.Text = "Pi"
        Me.btPiPi.UseVisualStyleBackColor = False
        '
        'btPid3
        '
        Me.btPid3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid3.Location = New System.Drawing.Point(446, 540)
        Me.btPid3.Name = "btPid3"
        Me.btPid3.Size = New System.Drawing.Size(38, 22)
        Me.btPid3.TabIndex = 438
        Me.btPid3.Text = "Pi/3"
        Me.btPid3.UseVisualStyleBackColor = False
        '
        'btPid2
        '
        Me.btPid2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPid2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPid2.Location = New System.Drawing.Point(408, 540)
        Me.btPid2.Name = "btPid2"
        Me.btPid2.Size = New System.Drawing.Size(38, 22)
        Me.btPid2.TabIndex = 437
        Me.btPid2.Text = "Pi/2"
        Me.btPid2.UseVisualStyleBackColor = False
        '
        'bt2E
        '
        Me.bt2E.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt2E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2E.Location = New System.Drawing.Point(364, 606)
        Me.bt2E.Name = "bt2E"
        Me.bt2E.Size = New System.Drawing.Size(44, 22)
        Me.bt2E.TabIndex = 436
        Me.bt2E.Text = "2e"
        Me.bt2E.UseVisualStyleBackColor = False
        '
        'btR2G
        '
        Me.btR2G.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btR2G.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btR2G.Location = New System.Drawing.Point(408, 584)
        Me.btR2G.Name = "btR2G"
        Me.btR2G.Size = New System.Drawing.Size(76, 22)
        Me.btR2G.TabIndex = 435
        Me.btR2G.Text = "rad to °"
        Me.btR2G.UseVisualStyleBackColor = False
        '
        'btEE
        '
        Me.btEE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btEE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btEE.Location = New System.Drawing.Point(342, 606)
        Me.btEE.Name = "btEE"
        Me.btEE.Size = New System.Drawing.Size(22, 22)
        Me.btEE.TabIndex = 434
        Me.btEE.Text = "e"
        Me.btEE.UseVisualStyleBackColor = False
        '
        'btG2R
        '
        Me.btG2R.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btG2R.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btG2R.Location = New System.Drawing.Point(408, 606)
        Me.btG2R.Name = "btG2R"
        Me.btG2R.Size = New System.Drawing.Size(76, 22)
        Me.btG2R.TabIndex = 433
        Me.btG2R.Text = "° to rad"
        Me.btG2R.UseVisualStyleBackColor = False
        '
        'bt99
        '
        Me.bt99.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt99.Location = New System.Drawing.Point(386, 518)
        Me.bt99.Name = "bt99"
        Me.bt99.Size = New System.Drawing.Size(22, 22)
        Me.bt99.TabIndex = 432
        Me.bt99.Text = "9"
        Me.bt99.UseVisualStyleBackColor = False
        '
        'bt88
        '
        Me.bt88.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt88.Location = New System.Drawing.Point(364, 518)
        Me.bt88.Name = "bt88"
        Me.bt88.Size = New System.Drawing.Size(22, 22)
        Me.bt88.TabIndex = 431
        Me.bt88.Text = "8"
        Me.bt88.UseVisualStyleBackColor = False
        '
        'bt77
        '
        Me.bt77.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt77.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt77.Location = New System.Drawing.Point(342, 518)
        Me.bt77.Name = "bt77"
        Me.bt77.Size = New System.Drawing.Size(22, 22)
        Me.bt77.TabIndex = 430
        Me.bt77.Text = "7"
        Me.bt77.UseVisualStyleBackColor = False
        '
        'bt66
        '
        Me.bt66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt66.Location = New System.Drawing.Point(386, 540)
        Me.bt66.Name = "bt66"
        Me.bt66.Size = New System.Drawing.Size(22, 22)
        Me.bt66.TabIndex = 429
        Me.bt66.Text = "6"
        Me.bt66.UseVisualStyleBackColor = False
        '
        'bt55
        '
        Me.bt55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt55.Location = New System.Drawing.Point(364, 540)
        Me.bt55.Name = "bt55"
        Me.bt55.Size = New System.Drawing.Size(22, 22)
        Me.bt55.TabIndex = 428
        Me.bt55.Text = "5"
        Me.bt55.UseVisualStyleBackColor = False
        '
        'bt44
        '
        Me.bt44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt44.Location = New System.Drawing.Point(342, 540)
        Me.bt44.Name = "bt44"
        Me.bt44.Size = New System.Drawing.Size(22, 22)
        Me.bt44.TabIndex = 427
        Me.bt44.Text = "4"
        Me.bt44.UseVisualStyleBackColor = False
        '
        'bt33
        '
        Me.bt33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt33.Location = New System.Drawing.Point(386, 562)
        Me.bt33.Name = "bt33"
        Me.bt33.Size = New System.Drawing.Size(22, 22)
        Me.bt33.TabIndex = 426
        Me.bt33.Text = "3"
        Me.bt33.UseVisualStyleBackColor = False
        '
        'bt22
        '
        Me.bt22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt22.Location = New System.Drawing.Point(364, 562)
        Me.bt22.Name = "bt22"
        Me.bt22.Size = New System.Drawing.Size(22, 22)
        Me.bt22.TabIndex = 425
        Me.bt22.Text = "2"
        Me.bt22.UseVisualStyleBackColor = False
        '
        'bt11
        '
        Me.bt11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt11.Location = New System.Drawing.Point(342, 562)
        Me.bt11.Name = "bt11"
        Me.bt11.Size = New System.Drawing.Size(22, 22)
        Me.bt11.TabIndex = 424
        Me.bt11.Text = "1"
        Me.bt11.UseVisualStyleBackColor = False
        '
        'btKomKom
        '
        Me.btKomKom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btKomKom.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKomKom.Location = New System.Drawing.Point(386, 584)
        Me.btKomKom.Name = "btKomKom"
        Me.btKomKom.Size = New System.Drawing.Size(22, 22)
        Me.btKomKom.TabIndex = 423
        Me.btKomKom.Text = "."
        Me.btKomKom.UseVisualStyleBackColor = False
        '
        'bt00
        '
        Me.bt00.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt00.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt00.Location = New System.Drawing.Point(364, 584)
        Me.bt00.Name = "bt00"
        Me.bt00.Size = New System.Drawing.Size(22, 22)
        Me.bt00.TabIndex = 422
        Me.bt00.Text = "0"
        Me.bt00.UseVisualStyleBackColor = False
        '
        'btPM
        '
        Me.btPM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btPM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPM.Location = New System.Drawing.Point(342, 584)
        Me.btPM.Name = "btPM"
        Me.btPM.Size = New System.Drawing.Size(22, 22)
        Me.btPM.TabIndex = 421
        Me.btPM.Text = "±"
        Me.btPM.UseVisualStyleBackColor = False
        '
        'btPI
        '
        Me.btPI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPI.Location = New System.Drawing.Point(187, 562)
        Me.btPI.Name = "btPI"
        Me.btPI.Size = New System.Drawing.Size(76, 22)
        Me.btPI.TabIndex = 419
        Me.btPI.Text = "Pi=4*ATN(1)"
        Me.btPI.UseVisualStyleBackColor = False
        '
        'btE
        '
        Me.btE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btE.Location = New System.Drawing.Point(187, 584)
        Me.btE.Name = "btE"
        Me.btE.Size = New System.Drawing.Size(76, 22)
        Me.btE.TabIndex = 418
        Me.btE.Text = "e = EXP(1)"
        Me.btE.UseVisualStyleBackColor = False
        '
        'btINT
        '
        Me.btINT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btINT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btINT.Location = New System.Drawing.Point(187, 540)
        Me.btINT.Name = "btINT"
        Me.btINT.Size = New System.Drawing.Size(38, 22)
        Me.btINT.TabIndex = 416
        Me.btINT.Text = "INT"
        Me.btINT.UseVisualStyleBackColor = False
        '
        'btFIX
        '
        Me.btFIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btFIX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFIX.Location = New System.Drawing.Point(225, 540)
        Me.btFIX.Name = "btFIX"
        Me.btFIX.Size = New System.Drawing.Size(38, 22)
        Me.btFIX.TabIndex = 415
        Me.btFIX.Text = "FIX"
        Me.btFIX.UseVisualStyleBackColor = False
        '
        'btBS
        '
        Me.btBS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btBS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBS.Location = New System.Drawing.Point(225, 606)
        Me.btBS.Name = "btBS"
        Me.btBS.Size = New System.Drawing.Size(38, 22)
        Me.btBS.TabIndex = 414
        Me.btBS.Text = "BS"
        Me.btBS.UseVisualStyleBackColor = False
        '
        'btATN
        '
        Me.btATN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btATN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btATN.Location = New System.Drawing.Point(187, 606)
        Me.btATN.Name = "btATN"
        Me.btATN.Size = New System.Drawing.Size(38, 22)
        Me.btATN.TabIndex = 413
        Me.btATN.Text = "ATN"
        Me.btATN.UseVisualStyleBackColor = False
        '
        'btSGN
        '
        Me.btSGN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSGN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSGN.Location = New System.Drawing.Point(149, 540)
        Me.btSGN.Name = "btSGN"
        Me.btSGN.Size = New System.Drawing.Size(38, 22)
        Me.btSGN.TabIndex = 412
        Me.btSGN.Text = "SGN"
        Me.btSGN.UseVisualStyleBackColor = False
        '
        'btSIN
        '
        Me.btSIN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSIN.Location = New System.Drawing.Point(149, 562)
        Me.btSIN.Name = "btSIN"
        Me.btSIN.Size = New System.Drawing.Size(38, 22)
        Me.btSIN.TabIndex = 411
        Me.btSIN.Text = "SIN"
        Me.btSIN.UseVisualStyleBackColor = False
        '
        'btCOS
        '
        Me.btCOS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btCOS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCOS.Location = New System.Drawing.Point(149, 584)
        Me.btCOS.Name = "btCOS"
        Me.btCOS.Size = New System.Drawing.Size(38, 22)
        Me.btCOS.TabIndex = 410
        Me.btCOS.Text = "COS"
        Me.btCOS.UseVisualStyleBackColor = False
        '
        'btTAN
        '
        Me.btTAN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btTAN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btTAN.Location = New System.Drawing.Point(149, 606)
        Me.btTAN.Name = "btTAN"
        Me.btTAN.Size = New System.Drawing.Size(38, 22)
        Me.btTAN.TabIndex = 409
        Me.btTAN.Text = "TAN"
        Me.btTAN.UseVisualStyleBackColor = False
        '
        'btABS
        '
        Me.btABS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btABS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btABS.Location = New System.Drawing.Point(111, 540)
        Me.btABS.Name = "btABS"
        Me.btABS.Size = New System.Drawing.Size(38, 22)
        Me.btABS.TabIndex = 408
        Me.btABS.Text = "ABS"
        Me.btABS.UseVisualStyleBackColor = False
        '
        'btKZ
        '
        Me.btKZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btKZ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKZ.Location = New System.Drawing.Point(89, 540)
        Me.btKZ.Name = "btKZ"
        Me.btKZ.Size = New System.Drawing.Size(22, 22)
        Me.btKZ.TabIndex = 407
        Me.btKZ.Text = ")"
        Me.btKZ.UseVisualStyleBackColor = False
        '
        'btKA
        '
        Me.btKA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btKA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKA.Location = New System.Drawing.Point(67, 540)
        Me.btKA.Name = "btKA"
        Me.btKA.Size = New System.Drawing.Size(22, 22)
        Me.btKA.TabIndex = 406
        Me.btKA.Text = "("
        Me.btKA.UseVisualStyleBackColor = False
        '
        'btSQR
        '
        Me.btSQR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSQR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSQR.Location = New System.Drawing.Point(111, 562)
        Me.btSQR.Name = "btSQR"
        Me.btSQR.Size = New System.Drawing.Size(38, 22)
        Me.btSQR.TabIndex = 405
        Me.btSQR.Text = "SQR"
        Me.btSQR.UseVisualStyleBackColor = False
        '
        'btMal
        '
        Me.btMal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMal.Location = New System.Drawing.Point(89, 562)
        Me.btMal.Name = "btMal"
        Me.btMal.Size = New System.Drawing.Size(22, 22)
        Me.btMal.TabIndex = 404
        Me.btMal.Text = "*"
        Me.btMal.UseVisualStyleBackColor = False
        '
        'btPlus
        '
        Me.btPlus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btPlus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPlus.Location = New System.Drawing.Point(67, 562)
        Me.btPlus.Name = "btPlus"
        Me.btPlus.Size = New System.Drawing.Size(22, 22)
        Me.btPlus.TabIndex = 403
        Me.btPlus.Text = "+"
        Me.btPlus.UseVisualStyleBackColor = False
        '
        'btLOG
        '
        Me.btLOG.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btLOG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLOG.Location = New System.Drawing.Point(111, 584)
        Me.btLOG.Name = "btLOG"
        Me.btLOG.Size = New System.Drawing.Size(38, 22)
        Me.btLOG.TabIndex = 402
        Me.btLOG.Text = "LOG"
        Me.btLOG.UseVisualStyleBackColor = False
        '
        'btDurch
        '
        Me.btDurch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btDurch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btDurch.Location = New System.Drawing.Point(89, 584)
        Me.btDurch.Name = "btDurch"
        Me.btDurch.Size = New System.Drawing.Size(22, 22)
        Me.btDurch.TabIndex = 401
        Me.btDurch.Text = "/"
        Me.btDurch.UseVisualStyleBackColor = False
        '
        'btMinus
        '
        Me.btMinus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMinus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMinus.Location = New System.Drawing.Point(67, 584)
        Me.btMinus.Name = "btMinus"
        Me.btMinus.Size = New System.Drawing.Size(22, 22)
        Me.btMinus.TabIndex = 400
        Me.btMinus.Text = "-"
        Me.btMinus.UseVisualStyleBackColor = False
        '
        'btEXP
        '
        Me.btEXP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btEXP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btEXP.Location = New System.Drawing.Point(111, 606)
        Me.btEXP.Name = "btEXP"
        Me.btEXP.Size = New System.Drawing.Size(38, 22)
        Me.btEXP.TabIndex = 399
        Me.btEXP.Text = "EXP"
        Me.btEXP.UseVisualStyleBackColor = False
        '
        'btHoch
        '
        Me.btHoch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btHoch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHoch.Location = New System.Drawing.Point(89, 606)
        Me.btHoch.Name = "btHoch"
        Me.btHoch.Size = New System.Drawing.Size(22, 22)
        Me.btHoch.TabIndex = 398
        Me.btHoch.Text = "^"
        Me.btHoch.UseVisualStyleBackColor = False
        '
        'btVarX
        '
        Me.btVarX.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarX.Location = New System.Drawing.Point(67, 606)
        Me.btVarX.Name = "btVarX"
        Me.btVarX.Size = New System.Drawing.Size(22, 22)
        Me.btVarX.TabIndex = 397
        Me.btVarX.Text = "X"
        Me.btVarX.UseVisualStyleBackColor = False
        '
        'bt9
        '
        Me.bt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt9.Location = New System.Drawing.Point(45, 540)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(22, 22)
        Me.bt9.TabIndex = 396
        Me.bt9.Text = "9"
        Me.bt9.UseVisualStyleBackColor = False
        '
        'bt8
        '
        Me.bt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt8.Location = New System.Drawing.Point(23, 540)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(22, 22)
        Me.bt8.TabIndex = 395
        Me.bt8.Text = "8"
        Me.bt8.UseVisualStyleBackColor = False
        '
        'bt7
        '
        Me.bt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt7.Location = New System.Drawing.Point(1, 540)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(22, 22)
        Me.bt7.TabIndex = 394
        Me.bt7.Text = "7"
        Me.bt7.UseVisualStyleBackColor = False
        '
        'bt6
        '
        Me.bt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt6.Location = New System.Drawing.Point(45, 562)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(22, 22)
        Me.bt6.TabIndex = 393
        Me.bt6.Text = "6"
        Me.bt6.UseVisualStyleBackColor = False
        '
        'bt5
        '
        Me.bt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5.Location = New System.Drawing.Point(23, 562)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(22, 22)
        Me.bt5.TabIndex = 392
        Me.bt5.Text = "5"
        Me.bt5.UseVisualStyleBackColor = False
        '
        'bt4
        '
        Me.bt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4.Location = New System.Drawing.Point(1, 562)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(22, 22)
        Me.bt4.TabIndex = 391
        Me.bt4.Text = "4"
        Me.bt4.UseVisualStyleBackColor = False
        '
        'bt3
        '
        Me.bt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3.Location = New System.Drawing.Point(45, 584)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(22, 22)
        Me.bt3.TabIndex = 390
        Me.bt3.Text = "3"
        Me.bt3.UseVisualStyleBackColor = False
        '
        'bt2
        '
        Me.bt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2.Location = New System.Drawing.Point(23, 584)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(22, 22)
        Me.bt2.TabIndex = 389
        Me.bt2.Text = "2"
        Me.bt2.UseVisualStyleBackColor = False
        '
        'bt1
        '
        Me.bt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1.Location = New System.Drawing.Point(1, 584)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(22, 22)
        Me.bt1.TabIndex = 388
        Me.bt1.Text = "1"
        Me.bt1.UseVisualStyleBackColor = False
        '
        'btKom
        '
        Me.btKom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btKom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKom.Location = New System.Drawing.Point(45, 606)
        Me.btKom.Name = "btKom"
        Me.btKom.Size = New System.Drawing.Size(22, 22)
        Me.btKom.TabIndex = 387
        Me.btKom.Text = "."
        Me.btKom.UseVisualStyleBackColor = False
        '
        'bt0
        '
        Me.bt0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt0.Location = New System.Drawing.Point(23, 606)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(22, 22)
        Me.bt0.TabIndex = 386
        Me.bt0.Text = "0"
        Me.bt0.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(2, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(129, 27)
        Me.Label10.TabIndex = 352
        Me.Label10.Text = "Der gewählte Punkt         hat folgende Koordinaten:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(376, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 15)
        Me.Label1.TabIndex = 384
        Me.Label1.Text = "© N0CALL 2019"
        '
        'btHelp
        '
        Me.btHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btHelp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHelp.Location = New System.Drawing.Point(422, 126)
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(62, 25)
        Me.btHelp.TabIndex = 383
        Me.btHelp.Text = "Hilfe"
        Me.btHelp.UseVisualStyleBackColor = False
        '
        'lblPo
        '
        Me.lblPo.Location = New System.Drawing.Point(128, 110)
        Me.lblPo.Name = "lblPo"
        Me.lblPo.Size = New System.Drawing.Size(228, 15)
        Me.lblPo.TabIndex = 351
        '
        'lblZoom
        '
        Me.lblZoom.Location = New System.Drawing.Point(295, 25)
        Me.lblZoom.Name = "lblZoom"
        Me.lblZoom.Size = New System.Drawing.Size(107, 13)
        Me.lblZoom.TabIndex = 348
        Me.lblZoom.Text = "1"
        Me.lblZoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZ
        '
        Me.lblZ.Location = New System.Drawing.Point(295, 11)
        Me.lblZ.Name = "lblZ"
        Me.lblZ.Size = New System.Drawing.Size(107, 13)
        Me.lblZ.TabIndex = 347
        Me.lblZ.Text = "Zoomfaktor"
        Me.lblZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(222, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 346
        Me.Label8.Text = "Hilfsl.:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(329, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 14)
        Me.Label6.TabIndex = 344
        Me.Label6.Text = "Y-Abst.:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(222, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 342
        Me.Label7.Text = "X-Abst.:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(126, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 339
        Me.Label4.Text = "<=y<="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(2, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 337
        Me.Label5.Text = "Werteber.:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(127, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 15)
        Me.Label3.TabIndex = 335
        Me.Label3.Text = "<=x<="
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 333
        Me.Label2.Text = "Def.Bereich:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(-1, 354)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 16)
        Me.Label18.TabIndex = 472
        Me.Label18.Text = "Ergebnis:"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Symbol", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label22.Location = New System.Drawing.Point(29, 173)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 76)
        Me.Label22.TabIndex = 490
        Me.Label22.Text = "ò"
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(-1, 192)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(46, 35)
        Me.Label23.TabIndex = 491
        Me.Label23.Text = "y="
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(432, 197)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 35)
        Me.Label24.TabIndex = 492
        Me.Label24.Text = "dx"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtX0
        '
        Me.txtX0.Location = New System.Drawing.Point(46, 246)
        Me.txtX0.Name = "txtX0"
        Me.txtX0.Size = New System.Drawing.Size(95, 20)
        Me.txtX0.TabIndex = 493
        '
        'txtX1
        '
        Me.txtX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX1.Location = New System.Drawing.Point(46, 154)
        Me.txtX1.Name = "txtX1"
        Me.txtX1.Size = New System.Drawing.Size(96, 20)
        Me.txtX1.TabIndex = 494
        '
        'rbUG
        '
        Me.rbUG.AutoSize = True
        Me.rbUG.Location = New System.Drawing.Point(23, 249)
        Me.rbUG.Name = "rbUG"
        Me.rbUG.Size = New System.Drawing.Size(14, 13)
        Me.rbUG.TabIndex = 495
        Me.rbUG.UseVisualStyleBackColor = True
        '
        'rbOG
        '
        Me.rbOG.AutoSize = True
        Me.rbOG.Location = New System.Drawing.Point(22, 157)
        Me.rbOG.Name = "rbOG"
        Me.rbOG.Size = New System.Drawing.Size(14, 13)
        Me.rbOG.TabIndex = 496
        Me.rbOG.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(211, 152)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(166, 22)
        Me.Label11.TabIndex = 498
        Me.Label11.Text = "Integrationsintervalle:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(9, 266)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 35)
        Me.Label27.TabIndex = 502
        Me.Label27.Text = "="
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWarten
        '
        Me.lblWarten.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarten.ForeColor = System.Drawing.Color.Red
        Me.lblWarten.Location = New System.Drawing.Point(230, 242)
        Me.lblWarten.Name = "lblWarten"
        Me.lblWarten.Size = New System.Drawing.Size(99, 23)
        Me.lblWarten.TabIndex = 506
        Me.lblWarten.Text = "Bitte warten..."
        Me.lblWarten.Visible = False
        '
        'frmIntegral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1114, 636)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lblWarten)
        Me.Controls.Add(Me.txtIX1)
        Me.Controls.Add(Me.cbAbsolut)
        Me.Controls.Add(Me.btCOG)
        Me.Controls.Add(Me.btCUG)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.lblFX1)
        Me.Controls.Add(Me.lblFX0)
        Me.Controls.Add(Me.txtErgebnisIntegral)
        Me.Controls.Add(Me.cbSteps)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.rbOG)
        Me.Controls.Add(Me.rbUG)
        Me.Controls.Add(Me.txtX1)
        Me.Controls.Add(Me.txtX0)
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
        Me.Controls.Add(Me.cbFunktionen)
        Me.Controls.Add(Me.lblErgebnis)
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
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtPG)
        Me.Controls.Add(Me.btCG)
        Me.Controls.Add(Me.rbD)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtPD)
        Me.Controls.Add(Me.btCD)
        Me.Controls.Add(Me.rbB)
        Me.Controls.Add(Me.Label9)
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
        Me.Controls.Add(Me.btCF1)
        Me.Controls.Add(Me.btF1)
        Me.Controls.Add(Me.txtFKT1)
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
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label22)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1130, 675)
        Me.Name = "frmIntegral"
        Me.Text = "Numerische Integration fast beliebiger Funktionen mit grafischer Darstellung"
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
