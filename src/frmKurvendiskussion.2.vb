Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKurvendiskussion))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btCFkt = New System.Windows.Forms.Button()
        Me.lblErgebnis = New System.Windows.Forms.TextBox()
        Me.txtF = New System.Windows.Forms.TextBox()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.btCX = New System.Windows.Forms.Button()
        Me.btHilfe = New System.Windows.Forms.Button()
        Me.txtHilfsgleichung = New System.Windows.Forms.TextBox()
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
        Me.btAlleZ = New System.Windows.Forms.Button()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.txtC = New System.Windows.Forms.TextBox()
        Me.txtD = New System.Windows.Forms.TextBox()
        Me.txtE = New System.Windows.Forms.TextBox()
        Me.btCF4 = New System.Windows.Forms.Button()
        Me.btCF3 = New System.Windows.Forms.Button()
        Me.btCF2 = New System.Windows.Forms.Button()
        Me.btCF1 = New System.Windows.Forms.Button()
        Me.btCKo = New System.Windows.Forms.Button()
        Me.txtP01Y = New System.Windows.Forms.Label()
        Me.txtP02Y = New System.Windows.Forms.Label()
        Me.txtP02X = New System.Windows.Forms.Label()
        Me.txtP03Y = New System.Windows.Forms.Label()
        Me.txtP03X = New System.Windows.Forms.Label()
        Me.txtP04Y = New System.Windows.Forms.Label()
        Me.txtP04X = New System.Windows.Forms.Label()
        Me.txtPYY = New System.Windows.Forms.Label()
        Me.txtPYX = New System.Windows.Forms.Label()
        Me.txtPE1Y = New System.Windows.Forms.Label()
        Me.txtPE1X = New System.Windows.Forms.Label()
        Me.txtPE2Y = New System.Windows.Forms.Label()
        Me.txtPE2X = New System.Windows.Forms.Label()
        Me.txtPE3Y = New System.Windows.Forms.Label()
        Me.txtPE3X = New System.Windows.Forms.Label()
        Me.txtPW1Y = New System.Windows.Forms.Label()
        Me.txtPW1X = New System.Windows.Forms.Label()
        Me.txtPW2Y = New System.Windows.Forms.Label()
        Me.txtPW2X = New System.Windows.Forms.Label()
        Me.txtP01X = New System.Windows.Forms.TextBox()
        Me.lblBG = New System.Windows.Forms.PictureBox()
        Me.btReset = New System.Windows.Forms.Button()
        Me.txtIntervall = New System.Windows.Forms.ComboBox()
        Me.txtStrich = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btVarB = New System.Windows.Forms.Button()
        Me.btVarA = New System.Windows.Forms.Button()
        Me.btVarD = New System.Windows.Forms.Button()
        Me.btVarC = New System.Windows.Forms.Button()
        Me.btVarG = New System.Windows.Forms.Button()
        Me.btVarF = New System.Windows.Forms.Button()
        Me.btStartKD = New System.Windows.Forms.Button()
        Me.btC = New System.Windows.Forms.Button()
        Me.rbX = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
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
        Me.btCHG = New System.Windows.Forms.Button()
        Me.btZHG = New System.Windows.Forms.Button()
        Me.obF5 = New System.Windows.Forms.RadioButton()
        Me.btZ4 = New System.Windows.Forms.Button()
        Me.obF4 = New System.Windows.Forms.RadioButton()
        Me.btZ3 = New System.Windows.Forms.Button()
        Me.obF3 = New System.Windows.Forms.RadioButton()
        Me.btZ2 = New System.Windows.Forms.Button()
        Me.obF2 = New System.Windows.Forms.RadioButton()
        Me.btF1 = New System.Windows.Forms.Button()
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btGleich = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblP0 = New System.Windows.Forms.Label()
        Me.lblP1 = New System.Windows.Forms.Label()
        Me.lblP23 = New System.Windows.Forms.Label()
        Me.lblP24 = New System.Windows.Forms.Label()
        Me.lblP2 = New System.Windows.Forms.Label()
        Me.lblP8 = New System.Windows.Forms.Label()
        Me.lblP14 = New System.Windows.Forms.Label()
        Me.lblP20 = New System.Windows.Forms.Label()
        Me.lblP17 = New System.Windows.Forms.Label()
        Me.lblP11 = New System.Windows.Forms.Label()
        Me.lblP5 = New System.Windows.Forms.Label()
        Me.lblP28 = New System.Windows.Forms.Label()
        Me.lblP31 = New System.Windows.Forms.Label()
        Me.lblP25 = New System.Windows.Forms.Label()
        Me.lblP3 = New System.Windows.Forms.Label()
        Me.lblP4 = New System.Windows.Forms.Label()
        Me.lblP16 = New System.Windows.Forms.Label()
        Me.lblP9 = New System.Windows.Forms.Label()
        Me.lblP10 = New System.Windows.Forms.Label()
        Me.lblP15 = New System.Windows.Forms.Label()
        Me.lblP22 = New System.Windows.Forms.Label()
        Me.lblP21 = New System.Windows.Forms.Label()
        Me.lblP30 = New System.Windows.Forms.Label()
        Me.lblP29 = New System.Windows.Forms.Label()
        Me.lblP7 = New System.Windows.Forms.Label()
        Me.lblP6 = New System.Windows.Forms.Label()
        Me.lblP13 = New System.Windows.Forms.Label()
        Me.lblP12 = New System.Windows.Forms.Label()
        Me.lblP19 = New System.Windows.Forms.Label()
        Me.lblP18 = New System.Windows.Forms.Label()
        Me.lblP27 = New System.Windows.Forms.Label()
        Me.lblP26 = New System.Windows.Forms.Label()
        Me.lblP33 = New System.Windows.Forms.Label()
        Me.lblP32 = New System.Windows.Forms.Label()
        Me.lblMMPE3 = New System.Windows.Forms.Label()
        Me.lblMMPE2 = New System.Windows.Forms.Label()
        Me.lblMMPE1 = New System.Windows.Forms.Label()
        Me.txtNSt1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btCFkt
        '
        Me.btCFkt.BackColor = System.Drawing.Color.Red
        Me.btCFkt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCFkt.Location = New System.Drawing.Point(402, 6)
        Me.btCFkt.Name = "btCFkt"
        Me.btCFkt.Size = New System.Drawing.Size(34, 34)
        Me.btCFkt.TabIndex = 488
        Me.btCFkt.Text = "CF"
        Me.ToolTip1.SetToolTip(Me.btCFkt, "Löscht alle Funktionsbilder")
        Me.btCFkt.UseVisualStyleBackColor = False
        '
        'lblErgebnis
        '
        Me.lblErgebnis.BackColor = System.Drawing.Color.Silver
        Me.lblErgebnis.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErgebnis.Location = New System.Drawing.Point(288, 472)
        Me.lblErgebnis.Name = "lblErgebnis"
        Me.lblErgebnis.Size = New System.Drawing.Size(192, 20)
        Me.lblErgebnis.TabIndex = 471
        Me.ToolTip1.SetToolTip(Me.lblErgebnis, "Ergebniszeile. Doppelklick überträgt den Inhalt in das X-Feld")
        '
        'txtF
        '
        Me.txtF.BackColor = System.Drawing.Color.Silver
        Me.txtF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF.Location = New System.Drawing.Point(7, 456)
        Me.txtF.Multiline = True
        Me.txtF.Name = "txtF"
        Me.txtF.Size = New System.Drawing.Size(262, 84)
        Me.txtF.TabIndex = 470
        Me.ToolTip1.SetToolTip(Me.txtF, "Bearbeitungsfenster. Doppelklick überträgt den Text in das aktivierte Funktionsfe" &
        "ld")
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.Silver
        Me.txtX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(324, 493)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(134, 20)
        Me.txtX.TabIndex = 467
        Me.ToolTip1.SetToolTip(Me.txtX, "Variable X")
        '
        'btCX
        '
        Me.btCX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCX.Location = New System.Drawing.Point(459, 491)
        Me.btCX.Name = "btCX"
        Me.btCX.Size = New System.Drawing.Size(20, 22)
        Me.btCX.TabIndex = 466
        Me.btCX.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCX, "Löscht den Wert X ")
        Me.btCX.UseVisualStyleBackColor = False
        '
        'btHilfe
        '
        Me.btHilfe.BackColor = System.Drawing.Color.Silver
        Me.btHilfe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHilfe.Location = New System.Drawing.Point(7, 607)
        Me.btHilfe.Name = "btHilfe"
        Me.btHilfe.Size = New System.Drawing.Size(22, 22)
        Me.btHilfe.TabIndex = 385
        Me.btHilfe.Text = "?"
        Me.ToolTip1.SetToolTip(Me.btHilfe, "Ruft die interne Hilfe auf")
        Me.btHilfe.UseVisualStyleBackColor = False
        '
        'txtHilfsgleichung
        '
        Me.txtHilfsgleichung.BackColor = System.Drawing.Color.Silver
        Me.txtHilfsgleichung.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHilfsgleichung.Location = New System.Drawing.Point(89, 266)
        Me.txtHilfsgleichung.Multiline = True
        Me.txtHilfsgleichung.Name = "txtHilfsgleichung"
        Me.txtHilfsgleichung.Size = New System.Drawing.Size(332, 40)
        Me.txtHilfsgleichung.TabIndex = 375
        Me.ToolTip1.SetToolTip(Me.txtHilfsgleichung, "Feld für die Hilfsgleichung 3. Grades (P01 ist bekkannt). Doppelklick überträgt d" &
        "ie Funktion in das Bearbeitungsfenster")
        '
        'lblF5
        '
        Me.lblF5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblF5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF5.ForeColor = System.Drawing.Color.Black
        Me.lblF5.Location = New System.Drawing.Point(21, 267)
        Me.lblF5.Name = "lblF5"
        Me.lblF5.Size = New System.Drawing.Size(10, 22)
        Me.lblF5.TabIndex = 373
        Me.ToolTip1.SetToolTip(Me.lblF5, "Farbe der 5. Funktion")
        '
        'txtFKT4
        '
        Me.txtFKT4.BackColor = System.Drawing.Color.Silver
        Me.txtFKT4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT4.Location = New System.Drawing.Point(89, 242)
        Me.txtFKT4.Multiline = True
        Me.txtFKT4.Name = "txtFKT4"
        Me.txtFKT4.Size = New System.Drawing.Size(332, 22)
        Me.txtFKT4.TabIndex = 370
        Me.ToolTip1.SetToolTip(Me.txtFKT4, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF4
        '
        Me.lblF4.BackColor = System.Drawing.Color.Yellow
        Me.lblF4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF4.ForeColor = System.Drawing.Color.Black
        Me.lblF4.Location = New System.Drawing.Point(21, 243)
        Me.lblF4.Name = "lblF4"
        Me.lblF4.Size = New System.Drawing.Size(10, 22)
        Me.lblF4.TabIndex = 368
        Me.ToolTip1.SetToolTip(Me.lblF4, "Farbe der 4. Funktion")
        '
        'txtFKT3
        '
        Me.txtFKT3.BackColor = System.Drawing.Color.Silver
        Me.txtFKT3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT3.Location = New System.Drawing.Point(89, 218)
        Me.txtFKT3.Multiline = True
        Me.txtFKT3.Name = "txtFKT3"
        Me.txtFKT3.Size = New System.Drawing.Size(332, 22)
        Me.txtFKT3.TabIndex = 365
        Me.ToolTip1.SetToolTip(Me.txtFKT3, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF3
        '
        Me.lblF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF3.ForeColor = System.Drawing.Color.Black
        Me.lblF3.Location = New System.Drawing.Point(21, 219)
        Me.lblF3.Name = "lblF3"
        Me.lblF3.Size = New System.Drawing.Size(10, 22)
        Me.lblF3.TabIndex = 363
        Me.ToolTip1.SetToolTip(Me.lblF3, "Farbe der 3. Funktion")
        '
        'txtFKT2
        '
        Me.txtFKT2.BackColor = System.Drawing.Color.Silver
        Me.txtFKT2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT2.Location = New System.Drawing.Point(89, 194)
        Me.txtFKT2.Multiline = True
        Me.txtFKT2.Name = "txtFKT2"
        Me.txtFKT2.Size = New System.Drawing.Size(332, 22)
        Me.txtFKT2.TabIndex = 360
        Me.ToolTip1.SetToolTip(Me.txtFKT2, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF2
        '
        Me.lblF2.BackColor = System.Drawing.Color.Blue
        Me.lblF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF2.ForeColor = System.Drawing.Color.Black
        Me.lblF2.Location = New System.Drawing.Point(21, 194)
        Me.lblF2.Name = "lblF2"
        Me.lblF2.Size = New System.Drawing.Size(10, 22)
        Me.lblF2.TabIndex = 358
        Me.ToolTip1.SetToolTip(Me.lblF2, "Farbe der 2. Funktion")
        '
        'txtFKT1
        '
        Me.txtFKT1.BackColor = System.Drawing.Color.Silver
        Me.txtFKT1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFKT1.Location = New System.Drawing.Point(89, 170)
        Me.txtFKT1.Multiline = True
        Me.txtFKT1.Name = "txtFKT1"
        Me.txtFKT1.Size = New System.Drawing.Size(332, 22)
        Me.txtFKT1.TabIndex = 355
        Me.txtFKT1.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtFKT1, "Doppelklick überträgt die Funktion in das Bearbeitungsfenster")
        '
        'lblF1
        '
        Me.lblF1.BackColor = System.Drawing.Color.Red
        Me.lblF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF1.ForeColor = System.Drawing.Color.Black
        Me.lblF1.Location = New System.Drawing.Point(21, 169)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Size = New System.Drawing.Size(10, 22)
        Me.lblF1.TabIndex = 350
        Me.ToolTip1.SetToolTip(Me.lblF1, "Farbe der 1. Funktion")
        '
        'txtYA
        '
        Me.txtYA.FormattingEnabled = True
        Me.txtYA.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0,5", "0,25", "0,1", "0,05", "0,01", "2Pi", "1Pi", "Pi/2", "Pi/3", "Pi/4", "Pi/6"})
        Me.txtYA.Location = New System.Drawing.Point(373, 65)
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
        Me.txtXA.Location = New System.Drawing.Point(263, 65)
        Me.txtXA.Name = "txtXA"
        Me.txtXA.Size = New System.Drawing.Size(67, 21)
        Me.txtXA.TabIndex = 343
        Me.txtXA.Text = "1"
        Me.ToolTip1.SetToolTip(Me.txtXA, "Abstand der Hilfslinien in x-Richtung")
        '
        'btHilfslinien
        '
        Me.btHilfslinien.Location = New System.Drawing.Point(263, 42)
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
        Me.txtIY2.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIY2.Location = New System.Drawing.Point(168, 64)
        Me.txtIY2.Name = "txtIY2"
        Me.txtIY2.Size = New System.Drawing.Size(53, 21)
        Me.txtIY2.TabIndex = 340
        Me.txtIY2.Text = "10"
        Me.ToolTip1.SetToolTip(Me.txtIY2, "Obere Y-Grenze der Zeichenfläche")
        '
        'txtIY1
        '
        Me.txtIY1.FormattingEnabled = True
        Me.txtIY1.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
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
        Me.txtIX2.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIX2.Location = New System.Drawing.Point(168, 42)
        Me.txtIX2.Name = "txtIX2"
        Me.txtIX2.Size = New System.Drawing.Size(53, 21)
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
        Me.txtIX1.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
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
        'btAlleZ
        '
        Me.btAlleZ.BackColor = System.Drawing.Color.Aqua
        Me.btAlleZ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAlleZ.Location = New System.Drawing.Point(366, 6)
        Me.btAlleZ.Name = "btAlleZ"
        Me.btAlleZ.Size = New System.Drawing.Size(34, 34)
        Me.btAlleZ.TabIndex = 489
        Me.btAlleZ.Text = "aZ"
        Me.ToolTip1.SetToolTip(Me.btAlleZ, "Zeichnet alle Funktionen neu")
        Me.btAlleZ.UseVisualStyleBackColor = False
        '
        'txtA
        '
        Me.txtA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA.Location = New System.Drawing.Point(89, 145)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(44, 22)
        Me.txtA.TabIndex = 498
        Me.ToolTip1.SetToolTip(Me.txtA, "Koeffizient A")
        '
        'txtB
        '
        Me.txtB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB.Location = New System.Drawing.Point(172, 145)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(44, 22)
        Me.txtB.TabIndex = 500
        Me.ToolTip1.SetToolTip(Me.txtB, "Koeffizient B")
        '
        'txtC
        '
        Me.txtC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC.Location = New System.Drawing.Point(256, 145)
        Me.txtC.Name = "txtC"
        Me.txtC.Size = New System.Drawing.Size(44, 22)
        Me.txtC.TabIndex = 502
        Me.ToolTip1.SetToolTip(Me.txtC, "Koeffizient C")
        '
        'txtD
        '
        Me.txtD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD.Location = New System.Drawing.Point(341, 145)
        Me.txtD.Name = "txtD"
        Me.txtD.Size = New System.Drawing.Size(44, 22)
        Me.txtD.TabIndex = 504
        Me.ToolTip1.SetToolTip(Me.txtD, "Koeffizient D")
        '
        'txtE
        '
        Me.txtE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE.Location = New System.Drawing.Point(409, 145)
        Me.txtE.Name = "txtE"
        Me.txtE.Size = New System.Drawing.Size(40, 22)
        Me.txtE.TabIndex = 506
        Me.ToolTip1.SetToolTip(Me.txtE, "Koeffizient E")
        '
        'btCF4
        '
        Me.btCF4.BackColor = System.Drawing.Color.Red
        Me.btCF4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF4.Location = New System.Drawing.Point(450, 242)
        Me.btCF4.Name = "btCF4"
        Me.btCF4.Size = New System.Drawing.Size(28, 22)
        Me.btCF4.TabIndex = 372
        Me.btCF4.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF4, "Löscht das Funktionsfeld y'''")
        Me.btCF4.UseVisualStyleBackColor = False
        '
        'btCF3
        '
        Me.btCF3.BackColor = System.Drawing.Color.Red
        Me.btCF3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF3.Location = New System.Drawing.Point(450, 218)
        Me.btCF3.Name = "btCF3"
        Me.btCF3.Size = New System.Drawing.Size(28, 22)
        Me.btCF3.TabIndex = 367
        Me.btCF3.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF3, "Löscht das Funktionsfeld y''")
        Me.btCF3.UseVisualStyleBackColor = False
        '
        'btCF2
        '
        Me.btCF2.BackColor = System.Drawing.Color.Red
        Me.btCF2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF2.Location = New System.Drawing.Point(450, 194)
        Me.btCF2.Name = "btCF2"
        Me.btCF2.Size = New System.Drawing.Size(28, 22)
        Me.btCF2.TabIndex = 362
        Me.btCF2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF2, "Löscht das Funktionsfeld y'")
        Me.btCF2.UseVisualStyleBackColor = False
        '
        'btCF1
        '
        Me.btCF1.BackColor = System.Drawing.Color.Red
        Me.btCF1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF1.Location = New System.Drawing.Point(450, 169)
        Me.btCF1.Name = "btCF1"
        Me.btCF1.Size = New System.Drawing.Size(28, 22)
        Me.btCF1.TabIndex = 357
        Me.btCF1.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF1, "Löscht das Funktionsfeld für y und die Hilfsgleichung unten")
        Me.btCF1.UseVisualStyleBackColor = False
        '
        'btCKo
        '
        Me.btCKo.BackColor = System.Drawing.Color.Red
        Me.btCKo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCKo.Location = New System.Drawing.Point(450, 145)
        Me.btCKo.Name = "btCKo"
        Me.btCKo.Size = New System.Drawing.Size(28, 22)
        Me.btCKo.TabIndex = 562
        Me.btCKo.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCKo, "Löscht alle Koeffizienten")
        Me.btCKo.UseVisualStyleBackColor = False
        '
        'txtP01Y
        '
        Me.txtP01Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtP01Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP01Y.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtP01Y.Location = New System.Drawing.Point(146, 321)
        Me.txtP01Y.Name = "txtP01Y"
        Me.txtP01Y.Size = New System.Drawing.Size(33, 21)
        Me.txtP01Y.TabIndex = 522
        Me.ToolTip1.SetToolTip(Me.txtP01Y, "y-Wert der Nullstelle P01; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtP02Y
        '
        Me.txtP02Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtP02Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP02Y.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtP02Y.Location = New System.Drawing.Point(146, 345)
        Me.txtP02Y.Name = "txtP02Y"
        Me.txtP02Y.Size = New System.Drawing.Size(33, 21)
        Me.txtP02Y.TabIndex = 526
        Me.ToolTip1.SetToolTip(Me.txtP02Y, "y-Wert der Nullstelle P02; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtP02X
        '
        Me.txtP02X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtP02X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP02X.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtP02X.Location = New System.Drawing.Point(35, 345)
        Me.txtP02X.Name = "txtP02X"
        Me.txtP02X.Size = New System.Drawing.Size(94, 21)
        Me.txtP02X.TabIndex = 525
        Me.ToolTip1.SetToolTip(Me.txtP02X, "x-Wert der Nullstelle P02; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtP03Y
        '
        Me.txtP03Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtP03Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP03Y.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtP03Y.Location = New System.Drawing.Point(146, 366)
        Me.txtP03Y.Name = "txtP03Y"
        Me.txtP03Y.Size = New System.Drawing.Size(33, 21)
        Me.txtP03Y.TabIndex = 530
        Me.ToolTip1.SetToolTip(Me.txtP03Y, "y-Wert der Nullstelle P03; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtP03X
        '
        Me.txtP03X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtP03X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP03X.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtP03X.Location = New System.Drawing.Point(35, 366)
        Me.txtP03X.Name = "txtP03X"
        Me.txtP03X.Size = New System.Drawing.Size(94, 21)
        Me.txtP03X.TabIndex = 529
        Me.ToolTip1.SetToolTip(Me.txtP03X, "x-Wert der Nullstelle P03; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtP04Y
        '
        Me.txtP04Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtP04Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP04Y.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtP04Y.Location = New System.Drawing.Point(145, 387)
        Me.txtP04Y.Name = "txtP04Y"
        Me.txtP04Y.Size = New System.Drawing.Size(34, 20)
        Me.txtP04Y.TabIndex = 534
        Me.ToolTip1.SetToolTip(Me.txtP04Y, "y-Wert der Nullstelle P04; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtP04X
        '
        Me.txtP04X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtP04X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP04X.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtP04X.Location = New System.Drawing.Point(35, 387)
        Me.txtP04X.Name = "txtP04X"
        Me.txtP04X.Size = New System.Drawing.Size(94, 20)
        Me.txtP04X.TabIndex = 533
        Me.ToolTip1.SetToolTip(Me.txtP04X, "x-Wert der Nullstelle P04; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtPYY
        '
        Me.txtPYY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPYY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPYY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPYY.Location = New System.Drawing.Point(81, 433)
        Me.txtPYY.Name = "txtPYY"
        Me.txtPYY.Size = New System.Drawing.Size(98, 21)
        Me.txtPYY.TabIndex = 538
        Me.ToolTip1.SetToolTip(Me.txtPYY, "y-Wert des Schnittpunkts mit y-Achse; Doppelklick schreibt Wert in das Eingabefen" &
        "ster")
        '
        'txtPYX
        '
        Me.txtPYX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPYX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPYX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPYX.Location = New System.Drawing.Point(35, 433)
        Me.txtPYX.Name = "txtPYX"
        Me.txtPYX.Size = New System.Drawing.Size(32, 21)
        Me.txtPYX.TabIndex = 537
        Me.ToolTip1.SetToolTip(Me.txtPYX, "x-Wert des Schnittpunkts mit y-Achse; Doppelklick schreibt Wert in das Eingabefen" &
        "ster")
        '
        'txtPE1Y
        '
        Me.txtPE1Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPE1Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPE1Y.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPE1Y.Location = New System.Drawing.Point(322, 321)
        Me.txtPE1Y.Name = "txtPE1Y"
        Me.txtPE1Y.Size = New System.Drawing.Size(86, 21)
        Me.txtPE1Y.TabIndex = 542
        Me.ToolTip1.SetToolTip(Me.txtPE1Y, "y-Wert des Extremwerts PE1; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtPE1X
        '
        Me.txtPE1X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPE1X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPE1X.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPE1X.Location = New System.Drawing.Point(222, 321)
        Me.txtPE1X.Name = "txtPE1X"
        Me.txtPE1X.Size = New System.Drawing.Size(86, 21)
        Me.txtPE1X.TabIndex = 541
        Me.ToolTip1.SetToolTip(Me.txtPE1X, "x-Wert des Extremwerts PE1; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtPE2Y
        '
        Me.txtPE2Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPE2Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPE2Y.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPE2Y.Location = New System.Drawing.Point(322, 345)
        Me.txtPE2Y.Name = "txtPE2Y"
        Me.txtPE2Y.Size = New System.Drawing.Size(86, 21)
        Me.txtPE2Y.TabIndex = 546
        Me.ToolTip1.SetToolTip(Me.txtPE2Y, "y-Wert des Extremwerts PE2; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtPE2X
        '
        Me.txtPE2X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPE2X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPE2X.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPE2X.Location = New System.Drawing.Point(222, 345)
        Me.txtPE2X.Name = "txtPE2X"
        Me.txtPE2X.Size = New System.Drawing.Size(86, 21)
        Me.txtPE2X.TabIndex = 545
        Me.ToolTip1.SetToolTip(Me.txtPE2X, "x-Wert des Extremwerts PE2; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtPE3Y
        '
        Me.txtPE3Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPE3Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPE3Y.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPE3Y.Location = New System.Drawing.Point(322, 366)
        Me.txtPE3Y.Name = "txtPE3Y"
        Me.txtPE3Y.Size = New System.Drawing.Size(86, 21)
        Me.txtPE3Y.TabIndex = 550
        Me.ToolTip1.SetToolTip(Me.txtPE3Y, "y-Wert des Extremwerts PE3; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtPE3X
        '
        Me.txtPE3X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPE3X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPE3X.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPE3X.Location = New System.Drawing.Point(222, 366)
        Me.txtPE3X.Name = "txtPE3X"
        Me.txtPE3X.Size = New System.Drawing.Size(86, 21)
        Me.txtPE3X.TabIndex = 549
        Me.ToolTip1.SetToolTip(Me.txtPE3X, "x-Wert des Extremwerts PE3; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtPW1Y
        '
        Me.txtPW1Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPW1Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPW1Y.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPW1Y.Location = New System.Drawing.Point(324, 411)
        Me.txtPW1Y.Name = "txtPW1Y"
        Me.txtPW1Y.Size = New System.Drawing.Size(86, 21)
        Me.txtPW1Y.TabIndex = 554
        Me.ToolTip1.SetToolTip(Me.txtPW1Y, "y-Wert des Wendepunktst PW1; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtPW1X
        '
        Me.txtPW1X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPW1X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPW1X.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPW1X.Location = New System.Drawing.Point(225, 411)
        Me.txtPW1X.Name = "txtPW1X"
        Me.txtPW1X.Size = New System.Drawing.Size(86, 21)
        Me.txtPW1X.TabIndex = 553
        Me.ToolTip1.SetToolTip(Me.txtPW1X, "x-Wert des Wendepunktst PW1; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtPW2Y
        '
        Me.txtPW2Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPW2Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPW2Y.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPW2Y.Location = New System.Drawing.Point(324, 433)
        Me.txtPW2Y.Name = "txtPW2Y"
        Me.txtPW2Y.Size = New System.Drawing.Size(86, 21)
        Me.txtPW2Y.TabIndex = 558
        Me.ToolTip1.SetToolTip(Me.txtPW2Y, "y-Wert des Wendepunktst PW2; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtPW2X
        '
        Me.txtPW2X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPW2X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPW2X.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPW2X.Location = New System.Drawing.Point(225, 433)
        Me.txtPW2X.Name = "txtPW2X"
        Me.txtPW2X.Size = New System.Drawing.Size(86, 21)
        Me.txtPW2X.TabIndex = 557
        Me.ToolTip1.SetToolTip(Me.txtPW2X, "x-Wert des Wendepunktst PW2; Doppelklick schreibt Wert in das Eingabefenster")
        '
        'txtP01X
        '
        Me.txtP01X.BackColor = System.Drawing.Color.White
        Me.txtP01X.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP01X.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtP01X.Location = New System.Drawing.Point(35, 322)
        Me.txtP01X.Name = "txtP01X"
        Me.txtP01X.Size = New System.Drawing.Size(93, 21)
        Me.txtP01X.TabIndex = 561
        Me.ToolTip1.SetToolTip(Me.txtP01X, "x-Wert der Nullstelle P01; Doppelklick schreibt Wert in das Eingabefenster; exist" &
        "iert keine Nullstelle ist # einzugeben")
        '
        'lblBG
        '
        Me.lblBG.BackColor = System.Drawing.Color.White
        Me.lblBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBG.Location = New System.Drawing.Point(486, 8)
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
        'txtIntervall
        '
        Me.txtIntervall.FormattingEnabled = True
        Me.txtIntervall.Items.AddRange(New Object() {"100", "250", "500", "1000", "2000", "4000"})
        Me.txtIntervall.Location = New System.Drawing.Point(379, 563)
        Me.txtIntervall.Name = "txtIntervall"
        Me.txtIntervall.Size = New System.Drawing.Size(51, 21)
        Me.txtIntervall.TabIndex = 484
        Me.txtIntervall.Text = "1240"
        Me.ToolTip1.SetToolTip(Me.txtIntervall, "Intervalle abhängig von der Pixelgröße der Zeichenfläche. 1000 ist ein guter Mitte" &
        "lwert")
        Me.txtIntervall.Visible = False
        '
        'txtStrich
        '
        Me.txtStrich.FormattingEnabled = True
        Me.txtStrich.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.txtStrich.Location = New System.Drawing.Point(341, 118)
        Me.txtStrich.Name = "txtStrich"
        Me.txtStrich.Size = New System.Drawing.Size(44, 21)
        Me.txtStrich.TabIndex = 485
        Me.txtStrich.Text = "2"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(252, 116)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 22)
        Me.Label21.TabIndex = 487
        Me.Label21.Text = "Strichstärke:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(312, 561)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 22)
        Me.Label20.TabIndex = 486
        Me.Label20.Text = "Intervalle:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Visible = False
        '
        'btVarB
        '
        Me.btVarB.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarB.Location = New System.Drawing.Point(288, 541)
        Me.btVarB.Name = "btVarB"
        Me.btVarB.Size = New System.Drawing.Size(22, 22)
        Me.btVarB.TabIndex = 483
        Me.btVarB.Text = "B"
        Me.btVarB.UseVisualStyleBackColor = False
        Me.btVarB.Visible = False
        '
        'btVarA
        '
        Me.btVarA.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarA.Location = New System.Drawing.Point(266, 541)
        Me.btVarA.Name = "btVarA"
        Me.btVarA.Size = New System.Drawing.Size(22, 22)
        Me.btVarA.TabIndex = 482
        Me.btVarA.Text = "A"
        Me.btVarA.UseVisualStyleBackColor = False
        Me.btVarA.Visible = False
        '
        'btVarD
        '
        Me.btVarD.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarD.Location = New System.Drawing.Point(288, 563)
        Me.btVarD.Name = "btVarD"
        Me.btVarD.Size = New System.Drawing.Size(22, 22)
        Me.btVarD.TabIndex = 481
        Me.btVarD.Text = "D"
        Me.btVarD.UseVisualStyleBackColor = False
        Me.btVarD.Visible = False
        '
        'btVarC
        '
        Me.btVarC.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarC.Location = New System.Drawing.Point(266, 563)
        Me.btVarC.Name = "btVarC"
        Me.btVarC.Size = New System.Drawing.Size(22, 22)
        Me.btVarC.TabIndex = 480
        Me.btVarC.Text = "C"
        Me.btVarC.UseVisualStyleBackColor = False
        Me.btVarC.Visible = False
        '
        'btVarG
        '
        Me.btVarG.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarG.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarG.Location = New System.Drawing.Point(266, 607)
        Me.btVarG.Name = "btVarG"
        Me.btVarG.Size = New System.Drawing.Size(22, 22)
        Me.btVarG.TabIndex = 479
        Me.btVarG.Text = "G"
        Me.btVarG.UseVisualStyleBackColor = False
        Me.btVarG.Visible = False
        '
        'btVarF
        '
        Me.btVarF.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarF.Location = New System.Drawing.Point(266, 585)
        Me.btVarF.Name = "btVarF"
        Me.btVarF.Size = New System.Drawing.Size(22, 22)
        Me.btVarF.TabIndex = 478
        Me.btVarF.Tag = ""
        Me.btVarF.Text = "F"
        Me.btVarF.UseVisualStyleBackColor = False
        Me.btVarF.Visible = False
        '
        'btStartKD
        '
        Me.btStartKD.BackColor = System.Drawing.Color.Aqua
        Me.btStartKD.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStartKD.Location = New System.Drawing.Point(288, 586)
        Me.btStartKD.Name = "btStartKD"
        Me.btStartKD.Size = New System.Drawing.Size(134, 42)
        Me.btStartKD.TabIndex = 477
        Me.btStartKD.Text = "="
        Me.btStartKD.UseVisualStyleBackColor = False
        '
        'btC
        '
        Me.btC.BackColor = System.Drawing.Color.Red
        Me.btC.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btC.Location = New System.Drawing.Point(441, 587)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(38, 41)
        Me.btC.TabIndex = 476
        Me.btC.Text = "C"
        Me.btC.UseVisualStyleBackColor = False
        '
        'rbX
        '
        Me.rbX.AutoSize = True
        Me.rbX.Location = New System.Drawing.Point(292, 497)
        Me.rbX.Name = "rbX"
        Me.rbX.Size = New System.Drawing.Size(14, 13)
        Me.rbX.TabIndex = 469
        Me.rbX.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(304, 496)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 14)
        Me.Label17.TabIndex = 468
        Me.Label17.Text = "X="
        '
        'btPI
        '
        Me.btPI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPI.Location = New System.Drawing.Point(193, 563)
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
        Me.btE.Location = New System.Drawing.Point(193, 585)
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
        Me.btINT.Location = New System.Drawing.Point(193, 541)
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
        Me.btFIX.Location = New System.Drawing.Point(231, 541)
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
        Me.btBS.Location = New System.Drawing.Point(231, 607)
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
        Me.btATN.Location = New System.Drawing.Point(193, 607)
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
        Me.btSGN.Location = New System.Drawing.Point(155, 541)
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
        Me.btSIN.Location = New System.Drawing.Point(155, 563)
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
        Me.btCOS.Location = New System.Drawing.Point(155, 585)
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
        Me.btTAN.Location = New System.Drawing.Point(155, 607)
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
        Me.btABS.Location = New System.Drawing.Point(117, 541)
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
        Me.btKZ.Location = New System.Drawing.Point(95, 541)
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
        Me.btKA.Location = New System.Drawing.Point(73, 541)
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
        Me.btSQR.Location = New System.Drawing.Point(117, 563)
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
        Me.btMal.Location = New System.Drawing.Point(95, 563)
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
        Me.btPlus.Location = New System.Drawing.Point(73, 563)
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
        Me.btLOG.Location = New System.Drawing.Point(117, 585)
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
        Me.btDurch.Location = New System.Drawing.Point(95, 585)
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
        Me.btMinus.Location = New System.Drawing.Point(73, 585)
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
        Me.btEXP.Location = New System.Drawing.Point(117, 607)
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
        Me.btHoch.Location = New System.Drawing.Point(95, 607)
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
        Me.btVarX.Location = New System.Drawing.Point(73, 607)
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
        Me.bt9.Location = New System.Drawing.Point(51, 541)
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
        Me.bt8.Location = New System.Drawing.Point(29, 541)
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
        Me.bt7.Location = New System.Drawing.Point(7, 541)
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
        Me.bt6.Location = New System.Drawing.Point(51, 563)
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
        Me.bt5.Location = New System.Drawing.Point(29, 563)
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
        Me.bt4.Location = New System.Drawing.Point(7, 563)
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
        Me.bt3.Location = New System.Drawing.Point(51, 585)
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
        Me.bt2.Location = New System.Drawing.Point(29, 585)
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
        Me.bt1.Location = New System.Drawing.Point(7, 585)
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
        Me.btKom.Location = New System.Drawing.Point(51, 607)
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
        Me.bt0.Location = New System.Drawing.Point(29, 607)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(22, 22)
        Me.bt0.TabIndex = 386
        Me.bt0.Text = "0"
        Me.bt0.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(5, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(129, 27)
        Me.Label10.TabIndex = 352
        Me.Label10.Text = "Der gewählte Punkt         hat folgende Koordinaten:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(370, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 15)
        Me.Label1.TabIndex = 384
        Me.Label1.Text = "© SELVIRIO 2019"
        '
        'btHelp
        '
        Me.btHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btHelp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHelp.Location = New System.Drawing.Point(409, 114)
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(68, 25)
        Me.btHelp.TabIndex = 383
        Me.btHelp.Text = "Hilfe"
        Me.btHelp.UseVisualStyleBackColor = False
        '
        'btCHG
        '
        Me.btCHG.BackColor = System.Drawing.Color.Red
        Me.btCHG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCHG.Location = New System.Drawing.Point(450, 266)
        Me.btCHG.Name = "btCHG"
        Me.btCHG.Size = New System.Drawing.Size(28, 40)
        Me.btCHG.TabIndex = 377
        Me.btCHG.Text = "C"
        Me.btCHG.UseVisualStyleBackColor = False
        '
        'btZHG
        '
        Me.btZHG.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btZHG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btZHG.Location = New System.Drawing.Point(422, 266)
        Me.btZHG.Name = "btZHG"
        Me.btZHG.Size = New System.Drawing.Size(28, 40)
        Me.btZHG.TabIndex = 376
        Me.btZHG.Text = "Z"
        Me.btZHG.UseVisualStyleBackColor = False
        '
        'obF5
        '
        Me.obF5.AutoSize = True
        Me.obF5.Location = New System.Drawing.Point(5, 274)
        Me.obF5.Name = "obF5"
        Me.obF5.Size = New System.Drawing.Size(14, 13)
        Me.obF5.TabIndex = 374
        Me.obF5.UseVisualStyleBackColor = True
        '
        'btZ4
        '
        Me.btZ4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btZ4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btZ4.Location = New System.Drawing.Point(422, 242)
        Me.btZ4.Name = "btZ4"
        Me.btZ4.Size = New System.Drawing.Size(28, 22)
        Me.btZ4.TabIndex = 371
        Me.btZ4.Text = "Z"
        Me.btZ4.UseVisualStyleBackColor = False
        '
        'obF4
        '
        Me.obF4.AutoSize = True
        Me.obF4.Location = New System.Drawing.Point(5, 250)
        Me.obF4.Name = "obF4"
        Me.obF4.Size = New System.Drawing.Size(14, 13)
        Me.obF4.TabIndex = 369
        Me.obF4.UseVisualStyleBackColor = True
        '
        'btZ3
        '
        Me.btZ3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btZ3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btZ3.Location = New System.Drawing.Point(422, 218)
        Me.btZ3.Name = "btZ3"
        Me.btZ3.Size = New System.Drawing.Size(28, 22)
        Me.btZ3.TabIndex = 366
        Me.btZ3.Text = "Z"
        Me.btZ3.UseVisualStyleBackColor = False
        '
        'obF3
        '
        Me.obF3.AutoSize = True
        Me.obF3.Location = New System.Drawing.Point(5, 225)
        Me.obF3.Name = "obF3"
        Me.obF3.Size = New System.Drawing.Size(14, 13)
        Me.obF3.TabIndex = 364
        Me.obF3.UseVisualStyleBackColor = True
        '
        'btZ2
        '
        Me.btZ2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btZ2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btZ2.Location = New System.Drawing.Point(422, 194)
        Me.btZ2.Name = "btZ2"
        Me.btZ2.Size = New System.Drawing.Size(28, 22)
        Me.btZ2.TabIndex = 361
        Me.btZ2.Text = "Z"
        Me.btZ2.UseVisualStyleBackColor = False
        '
        'obF2
        '
        Me.obF2.AutoSize = True
        Me.obF2.Location = New System.Drawing.Point(5, 200)
        Me.obF2.Name = "obF2"
        Me.obF2.Size = New System.Drawing.Size(14, 13)
        Me.obF2.TabIndex = 359
        Me.obF2.UseVisualStyleBackColor = True
        '
        'btF1
        '
        Me.btF1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF1.Location = New System.Drawing.Point(422, 169)
        Me.btF1.Name = "btF1"
        Me.btF1.Size = New System.Drawing.Size(28, 22)
        Me.btF1.TabIndex = 356
        Me.btF1.Text = "Z"
        Me.btF1.UseVisualStyleBackColor = False
        '
        'obF1
        '
        Me.obF1.AutoSize = True
        Me.obF1.Checked = True
        Me.obF1.Location = New System.Drawing.Point(5, 175)
        Me.obF1.Name = "obF1"
        Me.obF1.Size = New System.Drawing.Size(14, 13)
        Me.obF1.TabIndex = 354
        Me.obF1.TabStop = True
        Me.obF1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 22)
        Me.Label11.TabIndex = 353
        Me.Label11.Text = "Funktionsfelder:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPo
        '
        Me.lblPo.Location = New System.Drawing.Point(131, 99)
        Me.lblPo.Name = "lblPo"
        Me.lblPo.Size = New System.Drawing.Size(228, 15)
        Me.lblPo.TabIndex = 351
        '
        'lblZoom
        '
        Me.lblZoom.Location = New System.Drawing.Point(295, 25)
        Me.lblZoom.Name = "lblZoom"
        Me.lblZoom.Size = New System.Drawing.Size(71, 13)
        Me.lblZoom.TabIndex = 348
        Me.lblZoom.Text = "1"
        Me.lblZoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZ
        '
        Me.lblZ.Location = New System.Drawing.Point(295, 11)
        Me.lblZ.Name = "lblZ"
        Me.lblZ.Size = New System.Drawing.Size(71, 13)
        Me.lblZ.TabIndex = 347
        Me.lblZ.Text = "Zoomfaktor"
        Me.lblZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(222, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 346
        Me.Label8.Text = "Hilfsl.:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(329, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 14)
        Me.Label6.TabIndex = 344
        Me.Label6.Text = "Y-Abst.:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(222, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 342
        Me.Label7.Text = "X-Abst.:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(126, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 339
        Me.Label4.Text = "<=y<="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(2, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 337
        Me.Label5.Text = "Werteber.:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(127, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 15)
        Me.Label3.TabIndex = 335
        Me.Label3.Text = "<=x<="
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 333
        Me.Label2.Text = "Def.Bereich:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(287, 455)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(141, 16)
        Me.Label18.TabIndex = 472
        Me.Label18.Text = "Wert an der Stelle X:"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(32, 170)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 22)
        Me.Label22.TabIndex = 490
        Me.Label22.Text = "y      ="
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(32, 195)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 22)
        Me.Label23.TabIndex = 491
        Me.Label23.Text = "y'     ="
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(32, 219)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 22)
        Me.Label24.TabIndex = 492
        Me.Label24.Text = "y''    ="
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(32, 243)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(51, 22)
        Me.Label25.TabIndex = 493
        Me.Label25.Text = "y'''   ="
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(32, 267)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 22)
        Me.Label26.TabIndex = 494
        Me.Label26.Text = "HG 3.Gr.:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(32, 145)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(51, 22)
        Me.Label27.TabIndex = 495
        Me.Label27.Text = "y      ="
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btGleich
        '
        Me.btGleich.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btGleich.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGleich.Location = New System.Drawing.Point(288, 513)
        Me.btGleich.Name = "btGleich"
        Me.btGleich.Size = New System.Drawing.Size(134, 27)
        Me.btGleich.TabIndex = 497
        Me.btGleich.Text = "="
        Me.btGleich.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(441, 513)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(38, 27)
        Me.Button2.TabIndex = 496
        Me.Button2.Text = "C"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(132, 145)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 22)
        Me.Label9.TabIndex = 499
        Me.Label9.Text = "x    +"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(215, 145)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 22)
        Me.Label12.TabIndex = 501
        Me.Label12.Text = "x    +"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(300, 145)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 22)
        Me.Label13.TabIndex = 503
        Me.Label13.Text = "x    +"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(385, 145)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 22)
        Me.Label14.TabIndex = 505
        Me.Label14.Text = "x+"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP0
        '
        Me.lblP0.AutoSize = True
        Me.lblP0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP0.Location = New System.Drawing.Point(3, 305)
        Me.lblP0.Name = "lblP0"
        Me.lblP0.Size = New System.Drawing.Size(79, 16)
        Me.lblP0.TabIndex = 507
        Me.lblP0.Text = "Nullstellen:"
        '
        'lblP1
        '
        Me.lblP1.AutoSize = True
        Me.lblP1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP1.Location = New System.Drawing.Point(190, 305)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(93, 16)
        Me.lblP1.TabIndex = 508
        Me.lblP1.Text = "Extremwerte:"
        '
        'lblP23
        '
        Me.lblP23.AutoSize = True
        Me.lblP23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP23.Location = New System.Drawing.Point(190, 388)
        Me.lblP23.Name = "lblP23"
        Me.lblP23.Size = New System.Drawing.Size(100, 16)
        Me.lblP23.TabIndex = 509
        Me.lblP23.Text = "Wendepunkte:"
        '
        'lblP24
        '
        Me.lblP24.AutoSize = True
        Me.lblP24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP24.Location = New System.Drawing.Point(3, 413)
        Me.lblP24.Name = "lblP24"
        Me.lblP24.Size = New System.Drawing.Size(168, 16)
        Me.lblP24.TabIndex = 510
        Me.lblP24.Text = "Schnittpunkt mit y-Achse:"
        '
        'lblP2
        '
        Me.lblP2.AutoSize = True
        Me.lblP2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP2.Location = New System.Drawing.Point(3, 323)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(35, 16)
        Me.lblP2.TabIndex = 511
        Me.lblP2.Text = "P01("
        '
        'lblP8
        '
        Me.lblP8.AutoSize = True
        Me.lblP8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP8.Location = New System.Drawing.Point(3, 346)
        Me.lblP8.Name = "lblP8"
        Me.lblP8.Size = New System.Drawing.Size(35, 16)
        Me.lblP8.TabIndex = 512
        Me.lblP8.Text = "P02("
        '
        'lblP14
        '
        Me.lblP14.AutoSize = True
        Me.lblP14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP14.Location = New System.Drawing.Point(3, 368)
        Me.lblP14.Name = "lblP14"
        Me.lblP14.Size = New System.Drawing.Size(35, 16)
        Me.lblP14.TabIndex = 513
        Me.lblP14.Text = "P03("
        '
        'lblP20
        '
        Me.lblP20.AutoSize = True
        Me.lblP20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP20.Location = New System.Drawing.Point(3, 389)
        Me.lblP20.Name = "lblP20"
        Me.lblP20.Size = New System.Drawing.Size(35, 16)
        Me.lblP20.TabIndex = 514
        Me.lblP20.Text = "P04("
        '
        'lblP17
        '
        Me.lblP17.AutoSize = True
        Me.lblP17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP17.Location = New System.Drawing.Point(190, 367)
        Me.lblP17.Name = "lblP17"
        Me.lblP17.Size = New System.Drawing.Size(36, 16)
        Me.lblP17.TabIndex = 517
        Me.lblP17.Text = "PE3("
        '
        'lblP11
        '
        Me.lblP11.AutoSize = True
        Me.lblP11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP11.Location = New System.Drawing.Point(190, 346)
        Me.lblP11.Name = "lblP11"
        Me.lblP11.Size = New System.Drawing.Size(36, 16)
        Me.lblP11.TabIndex = 516
        Me.lblP11.Text = "PE2("
        '
        'lblP5
        '
        Me.lblP5.AutoSize = True
        Me.lblP5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP5.Location = New System.Drawing.Point(190, 322)
        Me.lblP5.Name = "lblP5"
        Me.lblP5.Size = New System.Drawing.Size(36, 16)
        Me.lblP5.TabIndex = 515
        Me.lblP5.Text = "PE1("
        '
        'lblP28
        '
        Me.lblP28.AutoSize = True
        Me.lblP28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP28.Location = New System.Drawing.Point(3, 433)
        Me.lblP28.Name = "lblP28"
        Me.lblP28.Size = New System.Drawing.Size(29, 16)
        Me.lblP28.TabIndex = 520
        Me.lblP28.Text = "PY("
        '
        'lblP31
        '
        Me.lblP31.AutoSize = True
        Me.lblP31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP31.Location = New System.Drawing.Point(188, 433)
        Me.lblP31.Name = "lblP31"
        Me.lblP31.Size = New System.Drawing.Size(41, 16)
        Me.lblP31.TabIndex = 519
        Me.lblP31.Text = "PW2("
        '
        'lblP25
        '
        Me.lblP25.AutoSize = True
        Me.lblP25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP25.Location = New System.Drawing.Point(188, 413)
        Me.lblP25.Name = "lblP25"
        Me.lblP25.Size = New System.Drawing.Size(41, 16)
        Me.lblP25.TabIndex = 518
        Me.lblP25.Text = "PW1("
        '
        'lblP3
        '
        Me.lblP3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP3.Location = New System.Drawing.Point(133, 321)
        Me.lblP3.Name = "lblP3"
        Me.lblP3.Size = New System.Drawing.Size(10, 16)
        Me.lblP3.TabIndex = 523
        Me.lblP3.Text = ";"
        Me.lblP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP4
        '
        Me.lblP4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP4.Location = New System.Drawing.Point(180, 321)
        Me.lblP4.Name = "lblP4"
        Me.lblP4.Size = New System.Drawing.Size(10, 16)
        Me.lblP4.TabIndex = 524
        Me.lblP4.Text = ")"
        '
        'lblP16
        '
        Me.lblP16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP16.Location = New System.Drawing.Point(181, 366)
        Me.lblP16.Name = "lblP16"
        Me.lblP16.Size = New System.Drawing.Size(10, 16)
        Me.lblP16.TabIndex = 528
        Me.lblP16.Text = ")"
        '
        'lblP9
        '
        Me.lblP9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP9.Location = New System.Drawing.Point(133, 344)
        Me.lblP9.Name = "lblP9"
        Me.lblP9.Size = New System.Drawing.Size(10, 16)
        Me.lblP9.TabIndex = 527
        Me.lblP9.Text = ";"
        Me.lblP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP10
        '
        Me.lblP10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP10.Location = New System.Drawing.Point(180, 343)
        Me.lblP10.Name = "lblP10"
        Me.lblP10.Size = New System.Drawing.Size(10, 16)
        Me.lblP10.TabIndex = 532
        Me.lblP10.Text = ")"
        '
        'lblP15
        '
        Me.lblP15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP15.Location = New System.Drawing.Point(133, 365)
        Me.lblP15.Name = "lblP15"
        Me.lblP15.Size = New System.Drawing.Size(10, 16)
        Me.lblP15.TabIndex = 531
        Me.lblP15.Text = ";"
        Me.lblP15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP22
        '
        Me.lblP22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP22.Location = New System.Drawing.Point(181, 387)
        Me.lblP22.Name = "lblP22"
        Me.lblP22.Size = New System.Drawing.Size(10, 16)
        Me.lblP22.TabIndex = 536
        Me.lblP22.Text = ")"
        '
        'lblP21
        '
        Me.lblP21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP21.Location = New System.Drawing.Point(133, 386)
        Me.lblP21.Name = "lblP21"
        Me.lblP21.Size = New System.Drawing.Size(10, 16)
        Me.lblP21.TabIndex = 535
        Me.lblP21.Text = ";"
        Me.lblP21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP30
        '
        Me.lblP30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP30.Location = New System.Drawing.Point(180, 433)
        Me.lblP30.Name = "lblP30"
        Me.lblP30.Size = New System.Drawing.Size(10, 16)
        Me.lblP30.TabIndex = 540
        Me.lblP30.Text = ")"
        '
        'lblP29
        '
        Me.lblP29.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP29.Location = New System.Drawing.Point(69, 432)
        Me.lblP29.Name = "lblP29"
        Me.lblP29.Size = New System.Drawing.Size(10, 16)
        Me.lblP29.TabIndex = 539
        Me.lblP29.Text = ";"
        Me.lblP29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP7
        '
        Me.lblP7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP7.Location = New System.Drawing.Point(409, 321)
        Me.lblP7.Name = "lblP7"
        Me.lblP7.Size = New System.Drawing.Size(10, 16)
        Me.lblP7.TabIndex = 544
        Me.lblP7.Text = ")"
        '
        'lblP6
        '
        Me.lblP6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP6.Location = New System.Drawing.Point(311, 321)
        Me.lblP6.Name = "lblP6"
        Me.lblP6.Size = New System.Drawing.Size(10, 16)
        Me.lblP6.TabIndex = 543
        Me.lblP6.Text = ";"
        Me.lblP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP13
        '
        Me.lblP13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP13.Location = New System.Drawing.Point(409, 345)
        Me.lblP13.Name = "lblP13"
        Me.lblP13.Size = New System.Drawing.Size(10, 16)
        Me.lblP13.TabIndex = 548
        Me.lblP13.Text = ")"
        '
        'lblP12
        '
        Me.lblP12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP12.Location = New System.Drawing.Point(311, 345)
        Me.lblP12.Name = "lblP12"
        Me.lblP12.Size = New System.Drawing.Size(10, 16)
        Me.lblP12.TabIndex = 547
        Me.lblP12.Text = ";"
        Me.lblP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP19
        '
        Me.lblP19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP19.Location = New System.Drawing.Point(409, 366)
        Me.lblP19.Name = "lblP19"
        Me.lblP19.Size = New System.Drawing.Size(10, 16)
        Me.lblP19.TabIndex = 552
        Me.lblP19.Text = ")"
        '
        'lblP18
        '
        Me.lblP18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP18.Location = New System.Drawing.Point(311, 366)
        Me.lblP18.Name = "lblP18"
        Me.lblP18.Size = New System.Drawing.Size(10, 16)
        Me.lblP18.TabIndex = 551
        Me.lblP18.Text = ";"
        Me.lblP18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP27
        '
        Me.lblP27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP27.Location = New System.Drawing.Point(411, 411)
        Me.lblP27.Name = "lblP27"
        Me.lblP27.Size = New System.Drawing.Size(10, 16)
        Me.lblP27.TabIndex = 556
        Me.lblP27.Text = ")"
        '
        'lblP26
        '
        Me.lblP26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP26.Location = New System.Drawing.Point(313, 411)
        Me.lblP26.Name = "lblP26"
        Me.lblP26.Size = New System.Drawing.Size(10, 16)
        Me.lblP26.TabIndex = 555
        Me.lblP26.Text = ";"
        Me.lblP26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP33
        '
        Me.lblP33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP33.Location = New System.Drawing.Point(411, 434)
        Me.lblP33.Name = "lblP33"
        Me.lblP33.Size = New System.Drawing.Size(10, 16)
        Me.lblP33.TabIndex = 560
        Me.lblP33.Text = ")"
        '
        'lblP32
        '
        Me.lblP32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblP32.Location = New System.Drawing.Point(313, 433)
        Me.lblP32.Name = "lblP32"
        Me.lblP32.Size = New System.Drawing.Size(10, 16)
        Me.lblP32.TabIndex = 559
        Me.lblP32.Text = ";"
        Me.lblP32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMMPE3
        '
        Me.lblMMPE3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMMPE3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMMPE3.Location = New System.Drawing.Point(421, 366)
        Me.lblMMPE3.Name = "lblMMPE3"
        Me.lblMMPE3.Size = New System.Drawing.Size(58, 16)
        Me.lblMMPE3.TabIndex = 565
        '
        'lblMMPE2
        '
        Me.lblMMPE2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMMPE2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMMPE2.Location = New System.Drawing.Point(421, 345)
        Me.lblMMPE2.Name = "lblMMPE2"
        Me.lblMMPE2.Size = New System.Drawing.Size(58, 16)
        Me.lblMMPE2.TabIndex = 564
        '
        'lblMMPE1
        '
        Me.lblMMPE1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMMPE1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMMPE1.Location = New System.Drawing.Point(421, 321)
        Me.lblMMPE1.Name = "lblMMPE1"
        Me.lblMMPE1.Size = New System.Drawing.Size(58, 16)
        Me.lblMMPE1.TabIndex = 563
        '
        'txtNSt1
        '
        Me.txtNSt1.Location = New System.Drawing.Point(88, 302)
        Me.txtNSt1.Name = "txtNSt1"
        Me.txtNSt1.Size = New System.Drawing.Size(39, 20)
        Me.txtNSt1.TabIndex = 566
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(143, 142)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 15)
        Me.Label15.TabIndex = 567
        Me.Label15.Text = "4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(227, 142)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 15)
        Me.Label16.TabIndex = 568
        Me.Label16.Text = "3"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(312, 141)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 15)
        Me.Label19.TabIndex = 569
        Me.Label19.Text = "2"
        '
        'frmKurvendiskussion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1114, 636)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtIX1)
        Me.Controls.Add(Me.btZHG)
        Me.Controls.Add(Me.lblMMPE3)
        Me.Controls.Add(Me.lblMMPE2)
        Me.Controls.Add(Me.lblMMPE1)
        Me.Controls.Add(Me.btCKo)
        Me.Controls.Add(Me.txtP01X)
        Me.Controls.Add(Me.lblP33)
        Me.Controls.Add(Me.lblP32)
        Me.Controls.Add(Me.txtPW2Y)
        Me.Controls.Add(Me.txtPW2X)
        Me.Controls.Add(Me.lblP27)
        Me.Controls.Add(Me.lblP26)
        Me.Controls.Add(Me.txtPW1Y)
        Me.Controls.Add(Me.txtPW1X)
        Me.Controls.Add(Me.lblP19)
        Me.Controls.Add(Me.lblP18)
        Me.Controls.Add(Me.txtPE3Y)
        Me.Controls.Add(Me.txtPE3X)
        Me.Controls.Add(Me.lblP13)
        Me.Controls.Add(Me.lblP12)
        Me.Controls.Add(Me.txtPE2Y)
        Me.Controls.Add(Me.txtPE2X)
        Me.Controls.Add(Me.lblP7)
        Me.Controls.Add(Me.lblP6)
        Me.Controls.Add(Me.txtPE1Y)
        Me.Controls.Add(Me.txtPE1X)
        Me.Controls.Add(Me.lblP30)
        Me.Controls.Add(Me.lblP29)
        Me.Controls.Add(Me.txtPYY)
        Me.Controls.Add(Me.txtPYX)
        Me.Controls.Add(Me.lblP22)
        Me.Controls.Add(Me.lblP21)
        Me.Controls.Add(Me.txtP04Y)
        Me.Controls.Add(Me.txtP04X)
        Me.Controls.Add(Me.lblP10)
        Me.Controls.Add(Me.lblP15)
        Me.Controls.Add(Me.txtP03Y)
        Me.Controls.Add(Me.txtP03X)
        Me.Controls.Add(Me.lblP16)
        Me.Controls.Add(Me.lblP9)
        Me.Controls.Add(Me.txtP02Y)
        Me.Controls.Add(Me.txtP02X)
        Me.Controls.Add(Me.lblP4)
        Me.Controls.Add(Me.lblP3)
        Me.Controls.Add(Me.txtP01Y)
        Me.Controls.Add(Me.lblP28)
        Me.Controls.Add(Me.lblP31)
        Me.Controls.Add(Me.lblP25)
        Me.Controls.Add(Me.lblP17)
        Me.Controls.Add(Me.lblP11)
        Me.Controls.Add(Me.lblP5)
        Me.Controls.Add(Me.lblP20)
        Me.Controls.Add(Me.lblP14)
        Me.Controls.Add(Me.lblP8)
        Me.Controls.Add(Me.lblP2)
        Me.Controls.Add(Me.lblP24)
        Me.Controls.Add(Me.lblP23)
        Me.Controls.Add(Me.lblP0)
        Me.Controls.Add(Me.txtE)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtD)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtC)
        Me.Controls.Add(Me.txtB)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.btGleich)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtHilfsgleichung)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.btAlleZ)
        Me.Controls.Add(Me.btCFkt)
        Me.Controls.Add(Me.txtStrich)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtIntervall)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.btVarB)
        Me.Controls.Add(Me.btVarA)
        Me.Controls.Add(Me.btVarD)
        Me.Controls.Add(Me.btVarC)
        Me.Controls.Add(Me.btVarG)
        Me.Controls.Add(Me.btVarF)
        Me.Controls.Add(Me.btStartKD)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.lblErgebnis)
        Me.Controls.Add(Me.txtF)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.btCX)
        Me.Controls.Add(Me.btPI)
        Me.Controls.Add(Me.btE)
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
        Me.Controls.Add(Me.btCHG)
        Me.Controls.Add(Me.obF5)
        Me.Controls.Add(Me.lblF5)
        Me.Controls.Add(Me.btCF4)
        Me.Controls.Add(Me.btZ4)
        Me.Controls.Add(Me.txtFKT4)
        Me.Controls.Add(Me.obF4)
        Me.Controls.Add(Me.lblF4)
        Me.Controls.Add(Me.btCF3)
        Me.Controls.Add(Me.btZ3)
        Me.Controls.Add(Me.txtFKT3)
        Me.Controls.Add(Me.obF3)
        Me.Controls.Add(Me.lblF3)
        Me.Controls.Add(Me.btCF2)
        Me.Controls.Add(Me.btZ2)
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
        Me.Controls.Add(Me.rbX)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblP1)
        Me.Controls.Add(Me.txtNSt1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1130, 675)
        Me.Name = "frmKurvendiskussion"
        Me.Text = "Kurvendiskussion von Funktionen bis 4. Grades mit grafischer Darstellung"
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
