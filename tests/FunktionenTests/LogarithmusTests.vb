Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Funktionen
Imports Xunit

''' <summary>frmLogarithmus: linear and logarithmic axes on a drawing area of 429 pixels.</summary>
Public Class LogarithmusTests

    Private Shared Function Oeffne() As frmLogarithmus
        Return Oeffnen(Function() Forms.frmLogarithmus)
    End Function

    ''' <summary>
    ''' Joins the five x-axis labels from left to right with "|". An empty label leaves two bars in
    ''' a row, so "0,1||1||10" means only the ends and the middle carry text.
    ''' </summary>
    Private Shared Function Beschriftung(ByVal f As frmLogarithmus) As String
        Return String.Join("|", {f.lblXmin.Text, f.lblX13.Text, f.lblXhalb.Text, f.lblX23.Text, f.lblXmax.Text})
    End Function

    ''' <summary>
    ''' Selects Eintrag by its text. IndexOf gives -1 for a missing entry, which clears the
    ''' selection, so the returned index shows whether the entry was found.
    ''' </summary>
    Private Shared Function Waehle(ByVal c As ComboBox, ByVal Eintrag As String) As Integer
        c.SelectedIndex = c.Items.IndexOf(Eintrag)
        Pump()
        Return c.SelectedIndex
    End Function

    <Fact>
    Public Sub EachDivisionDrawsItsGridAndWritesItsScale()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Dim Raster = f.lblFHA.BackColor
                   ' The default x-axis is two decades, 0,1 to 10, with 1 in the middle.
                   Assert.Equal("0,1||1||10", Beschriftung(f))
                   Waehle(f.txtIX1, "0  -  10     lin")
                   Assert.Equal("0||5||10", Beschriftung(f))
                   ' Linear: a line every 42,9 pixels.
                   Dim b = Bild(f.lblBG, 429)
                   ' 0 to 10 over 429 pixels gives 42,9 pixels per unit. Each line k is sought in
                   ' a 3-pixel strip around CInt(42,9·k) and must fill over 300 of the 429 rows.
                   For k = 1 To 9
                       Assert.True(Zaehle(b, Raster, New Rectangle(CInt(42.9 * k) - 1, 0, 3, 429)) > 300, "lin " & k)
                   Next
                   Waehle(f.txtIX1, "1  - 10     log")
                   Assert.Equal("1||||10", Beschriftung(f))
                   ' Logarithmic: the line for 2 stands at log10(2) of the width.
                   b = Bild(f.lblBG, 429)
                   ' 429·log10(2) ≈ 129,1, so the strip covers pixels 128 to 130.
                   Assert.True(Zaehle(b, Raster, New Rectangle(CInt(429 * Math.Log10(2)) - 1, 0, 3, 429)) > 300, "log 2")
                   ' CInt(214,5) rounds to the even 214. The strip 213 to 215 must hold fewer than
                   ' 100 grid pixels.
                   Assert.True(Zaehle(b, Raster, New Rectangle(CInt(42.9 * 5) - 1, 0, 3, 429)) < 100, "no line at 5,5")
                   ' Two decades of 214,5 pixels, X-Abst. 2: a line at 0,002, none at 43 pixels.
                   Waehle(f.txtIX1, "0,001  -  0,01  -  0,1     log")
                   Waehle(f.txtXA, "2")
                   b = Bild(f.lblBG, 429)
                   ' Each decade takes 429/2 = 214,5 pixels. 0,002 lies log10(2) of a decade right
                   ' of 0,001: 214,5·0,301 ≈ 64,6, which rounds to 65.
                   Assert.True(Zaehle(b, Raster, New Rectangle(CInt(214.5 * Math.Log10(2)) - 1, 0, 3, 429)) > 300, "0,002")
                   ' Pixels 42 to 44 stand for about 0,0016 (10^(43/214,5) ≈ 1,59 times 0,001),
                   ' between 0,001 and 0,002, where no line may appear.
                   Assert.True(Zaehle(b, Raster, New Rectangle(42, 0, 3, 429)) < 100, "no line at 43")
                   ' The default division is chosen again at the end.
                   Waehle(f.txtIX1, "0,1  -  1  -  10     log")
               End Sub)
    End Sub

    <Fact>
    Public Sub EachZButtonDrawsTheDiagonalInItsColourAndAZCFClear()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Dim Felder = {f.txtFKT1, f.txtFKT2, f.txtFKT3, f.txtFKT4, f.txtFKT5, f.txtFKT6}
                   Dim Z = {f.btF1, f.btF2, f.btF3, f.btF4, f.btF5, f.btF6}
                   Dim Farben = {f.lblF1, f.lblF2, f.lblF3, f.lblF4, f.lblF5, f.lblF6}
                   ' With both axes running 0,1 to 10 on a log scale, y = x runs from the
                   ' bottom-left to the top-right corner through the centre. These three 9×9 boxes
                   ' lie on that line.
                   Dim Diagonale = {New Rectangle(210, 210, 9, 9), New Rectangle(60, 360, 9, 9), New Rectangle(360, 60, 9, 9)}
                   For i = 0 To 5
                       Klick(f.btCFkt)
                       For Each t In Felder : t.Text = "" : Next
                       Felder(i).Text = "(X)"
                       Klick(Z(i))
                       Dim b = Bild(f.lblBG, 429)
                       For Each r In Diagonale
                           Assert.True(Zaehle(b, Farben(i).BackColor, r) > 0, "Z" & (i + 1) & " " & r.ToString())
                       Next
                       ' The box at (60, 60), near the top-left, is far from y = x and must stay
                       ' free of the colour.
                       Assert.Equal(0, Zaehle(b, Farben(i).BackColor, New Rectangle(60, 60, 9, 9)))
                   Next
                   For i = 0 To 5
                       Felder(i).Text = "(X)*" & (i + 2)
                   Next
                   Klick(f.btCFkt)
                   Klick(f.btAlleZ)
                   Dim a = Bild(f.lblBG, 429)
                   For i = 0 To 5
                       ' y = (i + 2) * x at x = 0,5.
                       Dim y = CInt(429 * (1 - Math.Log10((i + 2) * 0.5 / 0.1) / 2))
                       Assert.True(Zaehle(a, Farben(i).BackColor, New Rectangle(CInt(429 * Math.Log10(5) / 2) - 4, y - 4, 9, 9)) > 0, "aZ " & (i + 1))
                   Next
                   Klick(f.btCFkt)
                   a = Bild(f.lblBG, 429)
                   For i = 0 To 5
                       ' After CFkt none of the six colours is left.
                       Assert.Equal(0, Zaehle(a, Farben(i).BackColor))
                   Next
                   For Each t In Felder : t.Text = "" : Next
               End Sub)
    End Sub

    <Fact>
    Public Sub AFormulaThatFormeltestRejectsIsNotDrawn()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Klick(f.btCFkt)
                   ' "2*X" writes X without the brackets the other formulas use. The check answers
                   ' with a message box and the same text in lblErgebnis, and curve 2's colour
                   ' must not appear.
                   f.txtFKT2.Text = "2*X"
                   Dim t = Dialog(Sub() Klick(f.btF2), AddressOf Ok)
                   Assert.Contains("Formel enthält Fehler", t)
                   Assert.Equal("Formel enthält Fehler", f.lblErgebnis.Text)
                   Assert.Equal(0, Zaehle(Bild(f.lblBG, 429), f.lblF2.BackColor))
                   f.txtFKT2.Text = ""
               End Sub)
    End Sub

    <Fact>
    Public Sub LeftClickNamesThePointOnLogarithmicAndLinearAxes()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' Pixel (214, 214) is nearly the centre. x = 0,1·10^(2·214/429) ≈ 0,995. Rows
                   ' count from the bottom, so 429 - 214 = 215 gives y = 0,1·10^(2·215/429) ≈
                   ' 1,005. The values show three significant digits.
                   Maus(f.lblBG, MouseButtons.Left, 214, 214)
                   Assert.Equal("Po( 0,995 ; 1,005 )", f.lblPo.Text)
                   Waehle(f.txtIX1, "0  -  10     lin")
                   Waehle(f.txtIY1, "0  -  100     lin")
                   ' With linear axes 0 to 10 and 0 to 100, the top-right corner (429, 0) is the
                   ' point (10; 100).
                   Maus(f.lblBG, MouseButtons.Left, 429, 0)
                   Assert.Equal("Po( 10 ; 100 )", f.lblPo.Text)
                   Maus(f.lblBG, MouseButtons.Left, 214, 214)
                   ' 10·214/429 ≈ 4,99 and 100·215/429 ≈ 50,1.
                   Assert.Equal("Po( 4,99 ; 50,1 )", f.lblPo.Text)
                   ' Both axes go back to the default logarithmic division.
                   Waehle(f.txtIX1, "0,1  -  1  -  10     log")
                   Waehle(f.txtIY1, "0,1  -  1  -  10     log")
               End Sub)
    End Sub

    <Fact>
    Public Sub ColoursComeFromTheColourDialog()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' The colour buttons take their colour from f.ColorDialog: Yellow for the
                   ' background, Blue for the axes (over 1000 pixels), and Cyan for curve 5 once y
                   ' = x is drawn.
                   Dialog(Sub() Klick(f.cbBackC), Farbe(f.ColorDialog, Color.Yellow))
                   Assert.Equal(Color.Yellow, f.lblBG.BackColor)
                   Dialog(Sub() Klick(f.cbAHC), Farbe(f.ColorDialog, Color.Blue))
                   Assert.True(Zaehle(Bild(f.lblBG, 429), Color.Blue) > 1000)
                   Dialog(Sub() Klick(f.lblF5), Farbe(f.ColorDialog, Color.Cyan))
                   f.txtFKT5.Text = "(X)"
                   Klick(f.btF5)
                   Assert.True(Zaehle(Bild(f.lblBG, 429), Color.Cyan) > 100)
                   ' White, black and an empty field 5 are put back as the closing state.
                   Dialog(Sub() Klick(f.cbBackC), Farbe(f.ColorDialog, Color.White))
                   Dialog(Sub() Klick(f.cbAHC), Farbe(f.ColorDialog, Color.Black))
                   f.txtFKT5.Text = ""
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorAndResultToX()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   f.txtPA.Text = "3,5"
                   ' With A = 3,5: 2·3,5 + 1,5 = 8,5. Input and result both use the comma.
                   f.txtF.Text = "2*(A)+1,5"
                   Klick(f.btGleich)
                   Assert.Equal("8,5", f.lblErgebnis.Text)
                   f.txtX.Text = ""
                   Doppelklick(f.lblErgebnis)
                   Assert.Equal("8,5", f.txtX.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub KeypadsIntoTheCheckedFieldSignClearAndAngles()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Klick(f.btC)
                   ' These keys build "LOG((X))-7" in txtF.
                   For Each b In {f.btLOG, f.btVarX, f.btKZ, f.btMinus, f.bt7}
                       Klick(b)
                   Next
                   Assert.Equal("LOG((X))-7", f.txtF.Text)
                   ' With rbA checked, the keys write into txtPA instead. The π/2 key sets the
                   ' value, the sign key negates it, and CA clears it.
                   f.rbA.Checked = True
                   f.txtPA.Text = ""
                   Klick(f.btPid2)
                   Assert.Equal(CStr(Math.PI / 2), f.txtPA.Text)
                   Klick(f.btPM)
                   Assert.Equal(CStr(-Math.PI / 2), f.txtPA.Text)
                   Klick(f.btCA)
                   Assert.Equal("", f.txtPA.Text)
                   f.rbX.Checked = True
                   f.txtX.Text = ""
                   ' With rbX checked, bt99 and bt00 followed by btG2R must leave π/2, the radian
                   ' value of 90 degrees, in txtX.
                   Klick(f.bt99) : Klick(f.bt00)
                   Klick(f.btG2R)
                   Assert.Equal(CStr(Math.PI / 2), f.txtX.Text)
                   Klick(f.btCX)
                   Assert.Equal("", f.txtX.Text)
                   ' On an empty field the sign key writes "-", and both conversions leave that
                   ' text unchanged.
                   Klick(f.btPM) : Klick(f.btR2G) : Klick(f.btG2R)
                   Assert.Equal("-", f.txtX.Text)
                   f.rbA.Checked = True
                   f.txtPA.Text = ","
                   ' A lone "," is not negated.
                   Klick(f.btPM)
                   Assert.Equal(",", f.txtPA.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickMovesFormulasAndCClearsAField()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' The helper gets the formula box, the option for field 6, field 6 itself, its
                   ' clear button and the formula to move.
                   DoppelklickUndC(f.txtF, f.obF6, f.txtFKT6, f.btCF6, "SQR((X))")
                   f.obF1.Checked = True
               End Sub)
    End Sub

    <Fact>
    Public Sub StoredFunctionsLiveInFunctionsLogTxt()
        Ui.Run(Sub()
                   Dim Datei = ImProgrammordner("FunctionsLog.txt")
                   ' After opening without FunctionsLog.txt, the file holds two default lines of
                   ' the form "name|formula", one for each semicircle, and the combo box lists two
                   ' entries.
                   Dim f = OhneDatei("FunctionsLog.txt", modMain.arrFKT, AddressOf Oeffne)
                   Assert.Equal({"oberer Halbkreis mit R=A|SQR((A)*(A)-((X)*(X)))", "unterer Halbkreis mit R=A|-SQR((A)*(A)-((X)*(X)))"}, File.ReadAllLines(Datei))
                   Assert.Equal(2, f.cbFunktionen.Items.Count)
                   f.txtF.Text = "(X)^3"
                   ' Cancelling the name prompt writes nothing.
                   Dialog(Sub() Klick(f.btFKTStore), AddressOf Abbrechen)
                   Assert.Equal(2, File.ReadAllLines(Datei).Length)
                   ' The name "Kubik" appends "Kubik|(X)^3" as the third line.
                   Dialog(Sub() Klick(f.btFKTStore), Eingabe("Kubik"))
                   Assert.Equal("Kubik|(X)^3", File.ReadAllLines(Datei)(2))
                   f.txtF.Text = ""
                   ' Picking an entry puts only its formula part into txtF.
                   f.cbFunktionen.SelectedIndex = 1
                   Assert.Equal("-SQR((A)*(A)-((X)*(X)))", f.txtF.Text)
                   f.cbFunktionen.SelectedIndex = 2
                   Assert.Equal("(X)^3", f.txtF.Text)
                   ' Deleting asks for confirmation and names the formula. After Ok, the file and
                   ' the combo box are back to two entries.
                   Dim t = Dialog(Sub() Klick(f.btCFKTStore), AddressOf Ok)
                   Assert.Contains("Wollen Sie wirklich die Funktion (X)^3 löschen?", t)
                   Assert.Equal(2, File.ReadAllLines(Datei).Length)
                   Assert.Equal(2, f.cbFunktionen.Items.Count)
                   SpeichernScheitert("FunctionsLog.txt", modMain.arrFKT, f.btFKTStore)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpAndQuestionMarkOpenTheHelpWindow()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   HilfeOeffnet(Function() Forms.frmHelpLogarithmus, "Logarithmus.pdf", f.btHelp, f.btHilfe)
               End Sub)
    End Sub

End Class
