Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Funktionen
Imports Xunit

''' <summary>frmIntegral: the definite integral.</summary>
Public Class IntegralTests

    Private Shared Function Oeffne() As frmIntegral
        Return Oeffnen(Function() Forms.frmIntegral)
    End Function

    ''' <summary>
    ''' Every integration in these tests goes through here: the formula goes into field 1 and the
    ''' limits into txtX0 and txtX1, then Z1 is clicked, and Pump(300) runs before any result is
    ''' read.
    ''' </summary>
    Private Shared Sub Integriere(ByVal f As frmIntegral, ByVal Formel As String, ByVal Von As String, ByVal Bis As String)
        f.txtFKT1.Text = Formel : f.txtX0.Text = Von : f.txtX1.Text = Bis
        Klick(f.btF1)
        Pump(300)
    End Sub

    ''' <summary>
    ''' Counts pixels of Farbe in a strip five pixels wide, from p.X - 2 to p.X + 2, over the whole
    ''' height at graph x; y = 0 only locates the column. A limit line running more than half the
    ''' height passes the callers' X0max \ 2 test.
    ''' </summary>
    Private Shared Function Senkrecht(ByVal f As frmIntegral, ByVal b As Bitmap, ByVal Farbe As Color, ByVal x As Double) As Integer
        Dim p = Pixel(f, f.X0max, x, 0)
        Return Zaehle(b, Farbe, New Rectangle(p.X - 2, 0, 5, f.X0max))
    End Function

    ''' <summary>
    ''' ∫0..2 x² dx = 8/3, shown as 2,66666666666667. The point (3; 9) lies on x² outside the
    ''' limits, so the curve is drawn beyond the interval. The limit lines stand at x = 0 in
    ''' lblFX0's colour and at x = 2 in lblFX1's.
    ''' </summary>
    <Fact>
    Public Sub ZPlotsTheFunctionWithItsLimitsAndWritesTheIntegral()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   f.cbAbsolut.Checked = False
                   Klick(f.btCFkt)
                   Integriere(f, "(X)^2", "0", "2")
                   Assert.Equal("2,66666666666667", f.txtErgebnisIntegral.Text)
                   Dim b = Bild(f.lblBG, f.X0max)
                   Assert.True(Zaehle(b, f.lblF1.BackColor, Um(Pixel(f, f.X0max, 3, 9))) > 0, "Kurve")
                   Assert.True(Senkrecht(f, b, f.lblFX0.BackColor, 0) > f.X0max \ 2, "untere Grenze")
                   Assert.True(Senkrecht(f, b, f.lblFX1.BackColor, 2) > f.X0max \ 2, "obere Grenze")
                   ' The area below the axis counts positive when "absolut" is ticked.
                   f.cbAbsolut.Checked = True
                   ' Over one period of sine each half has area 2. With the box ticked the result
                   ' is 2 + 2 = 4, unticked it is 2 - 2 = 0, both checked to three places.
                   Integriere(f, "SIN((X))", "0", "6,28318530717959")
                   Assert.Equal(4.0, CDbl(f.txtErgebnisIntegral.Text), 3)
                   f.cbAbsolut.Checked = False
                   Integriere(f, "SIN((X))", "0", "6,28318530717959")
                   Assert.Equal(0.0, CDbl(f.txtErgebnisIntegral.Text), 3)
                   ' 1/x leaves a gap at x = 0, not a level line from the point before.
                   Klick(f.btCFkt)
                   ' With a coarser txtIntervall and limits 1 .. 2, no pixel of field 1's colour
                   ' may appear near (-0,2; -2), close to the y-axis between the two branches of
                   ' 1/x. 200 is put back afterwards.
                   f.txtIntervall.Text = "40"
                   Integriere(f, "1/(X)", "1", "2")
                   Assert.Equal(0, Zaehle(Bild(f.lblBG, f.X0max), f.lblF1.BackColor, Um(Pixel(f, f.X0max, -0.2, -2))))
                   f.txtIntervall.Text = "200"
                   GleicheEnden(f, f.btF1)
               End Sub)
    End Sub

    ''' <summary>
    ''' The first stored function is the upper half circle of radius A. With A = 2, its integral
    ''' from -2 to 2 is π·2²/2 = 2π ≈ 6,28, checked to two places.
    ''' </summary>
    <Fact>
    Public Sub TheStoredHalfCircleGivesHalfTheCircleArea()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   f.cbFunktionen.SelectedIndex = 0
                   f.txtPA.Text = "2"
                   Dim Formel = f.txtF.Text
                   Assert.Equal("SQR((A)*(A)-((X)*(X)))", Formel)
                   Integriere(f, Formel, "-2", "2")
                   Assert.Equal(2 * Math.PI, CDbl(f.txtErgebnisIntegral.Text), 2)
               End Sub)
    End Sub

    ''' <summary>
    ''' A lower limit of 3 above an upper limit of 1 is refused with a message and no result. In the
    ''' second case txtX0 is set to 0, so the limits are in order and only the empty parameter B,
    ''' used as (B), causes the refusal.
    ''' </summary>
    <Fact>
    Public Sub WrongLimitsAndEmptyParametersAreRefused()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   f.txtFKT1.Text = "(X)" : f.txtX0.Text = "3" : f.txtX1.Text = "1"
                   Dim t = Dialog(Sub() Klick(f.btF1), AddressOf Ok)
                   Assert.Contains("Die untere Integrationsgrenze ist größer als die obere", t)
                   Assert.Equal("", f.txtErgebnisIntegral.Text)
                   f.txtPB.Text = ""
                   f.txtFKT1.Text = "(B)*(X)" : f.txtX0.Text = "0"
                   t = Dialog(Sub() Klick(f.btF1), AddressOf Ok)
                   Assert.Contains("Parameter B", t)
                   Assert.Equal("", f.txtErgebnisIntegral.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' After CF no pixel of field 1's colour is left. A left click at (2; -3) must show that point
    ''' in lblPo. A right click at (5; 5) must zoom so that the x-range lies strictly inside 0 ..
    ''' 10, and Reset restores the default texts.
    ''' </summary>
    <Fact>
    Public Sub CFResetZoomAndPoint()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Integriere(f, "(X)", "0", "1")
                   Klick(f.btCFkt)
                   Assert.Equal(0, Zaehle(Bild(f.lblBG, f.X0max), f.lblF1.BackColor))
                   Dim p = Pixel(f, f.X0max, 2, -3)
                   Maus(f.lblBG, MouseButtons.Left, p.X, p.Y)
                   Assert.Contains("2 ; -3", f.lblPo.Text)
                   p = Pixel(f, f.X0max, 5, 5)
                   Maus(f.lblBG, MouseButtons.Right, p.X, p.Y)
                   Assert.NotEqual("1", f.lblZoom.Text)
                   Assert.True(CDbl(f.txtIX1.Text) > 0 And CDbl(f.txtIX2.Text) < 10, f.txtIX1.Text & " .. " & f.txtIX2.Text)
                   Klick(f.btReset)
                   Assert.Equal({"-10", "10", "-10", "10", "1", "1", "1"},
                                {f.txtIX1.Text, f.txtIX2.Text, f.txtIY1.Text, f.txtIY2.Text, f.txtXA.Text, f.txtYA.Text, f.lblZoom.Text})
                   ZoomAmEndeUndOhneSchritt(f)
               End Sub)
    End Sub

    ''' <summary>
    ''' With the grid off, the axes alone must give under a quarter of the count with the grid.
    ''' Starting the x-range at 0 must make modMain.X0 zero, compared as a Long.
    ''' </summary>
    <Fact>
    Public Sub GridRangesAndColours()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Dim MitGitter = Zaehle(Bild(f.lblBG, f.X0max), f.lblFHA.BackColor)
                   Klick(f.btHilfslinien)
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), f.lblFHA.BackColor) < MitGitter / 4)
                   Klick(f.btHilfslinien)
                   f.txtIX1.Text = "0"
                   Pump()
                   Assert.Equal(0L, modMain.X0)
                   Klick(f.btReset)
                   ' A step written as 0,0 draws no grid and does not hang.
                   f.txtXA.Text = "0,0"
                   Klick(f.btHilfslinien) : Klick(f.btHilfslinien)
                   f.txtXA.Text = "1"
                   BereichNachYAbst(f, f.X0max, f.lblFHA.BackColor)
                   ' The five colours are set one by one: background yellow, axes blue, curve
                   ' cyan, lower limit lime, upper limit orange. Integrating x from -3 to 4 must
                   ' then show the curve in cyan, the lime line at -3 and the orange line at 4.
                   Dialog(Sub() Klick(f.cbBackC), Farbe(f.ColorDialog, Color.Yellow))
                   Assert.Equal(Color.Yellow, f.lblBG.BackColor)
                   Dialog(Sub() Klick(f.cbAHC), Farbe(f.ColorDialog, Color.Blue))
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), Color.Blue) > 1000)
                   Dialog(Sub() Klick(f.lblF1), Farbe(f.ColorDialog, Color.Cyan))
                   Dialog(Sub() Klick(f.lblFX0), Farbe(f.ColorDialog, Color.Lime))
                   Dialog(Sub() Klick(f.lblFX1), Farbe(f.ColorDialog, Color.Orange))
                   Integriere(f, "(X)", "-3", "4")
                   Dim b = Bild(f.lblBG, f.X0max)
                   Assert.True(Zaehle(b, Color.Cyan) > 100)
                   Assert.True(Senkrecht(f, b, Color.Lime, -3) > f.X0max \ 2)
                   Assert.True(Senkrecht(f, b, Color.Orange, 4) > f.X0max \ 2)
                   ' Only the background and axes go back to white and black; the curve and limit
                   ' colours stay as chosen.
                   Dialog(Sub() Klick(f.cbBackC), Farbe(f.ColorDialog, Color.White))
                   Dialog(Sub() Klick(f.cbAHC), Farbe(f.ColorDialog, Color.Black))
               End Sub)
    End Sub

    ''' <summary>
    ''' 2·3² + 1 = 19. Double-clicking lblErgebnis copies the result into txtX, and double-clicking
    ''' the integral result (∫0..2 x dx = 2) puts it into txtF. Double-clicking txtF moves the
    ''' formula into field 1, which btCF1 clears.
    ''' </summary>
    <Fact>
    Public Sub CalculatorAndDoubleClicks()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   f.txtF.Text = "2*(X)^2+1"
                   f.txtX.Text = "3"
                   Klick(f.btGleich)
                   Assert.Equal("19", f.lblErgebnis.Text)
                   f.txtX.Text = ""
                   Doppelklick(f.lblErgebnis)
                   Assert.Equal("19", f.txtX.Text)
                   Integriere(f, "(X)", "0", "2")
                   Doppelklick(f.txtErgebnisIntegral)
                   Assert.Equal("2", f.txtF.Text)
                   f.txtF.Text = "COS((X))"
                   Doppelklick(f.txtF)
                   Assert.Equal("COS((X))", f.txtFKT1.Text)
                   Klick(f.btCF1)
                   Assert.Equal("", f.txtFKT1.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' btTAN, btVarX and btKZ give TAN((X)), followed by / and 4. The double-digit keys and ± write
    ''' into whichever field is checked: txtX1 with rbOG, txtX0 with rbUG, txtPD with rbD.
    ''' </summary>
    <Fact>
    Public Sub KeypadsIntoTheCheckedFieldSignClearAndAngles()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Klick(f.btC)
                   For Each b In {f.btTAN, f.btVarX, f.btKZ, f.btDurch, f.bt4}
                       Klick(b)
                   Next
                   Assert.Equal("TAN((X))/4", f.txtF.Text)
                   f.rbOG.Checked = True
                   f.txtX1.Text = ""
                   Klick(f.bt77) : Klick(f.btKomKom) : Klick(f.bt55)
                   Assert.Equal("7,5", f.txtX1.Text)
                   f.rbUG.Checked = True
                   f.txtX0.Text = ""
                   Klick(f.bt11)
                   Klick(f.btPM)
                   Assert.Equal("-1", f.txtX0.Text)
                   Klick(f.btCUG) : Klick(f.btCOG)
                   Assert.Equal({"", ""}, {f.txtX0.Text, f.txtX1.Text})
                   f.rbD.Checked = True
                   f.txtPD.Text = "180"
                   ' 180° goes to radians and back, checked to 12 and then 9 places, because the
                   ' value passes through the field's text each time.
                   Klick(f.btG2R)
                   Assert.Equal(Math.PI, CDbl(f.txtPD.Text), 12)
                   Klick(f.btR2G)
                   Assert.Equal(180.0, CDbl(f.txtPD.Text), 9)
                   Klick(f.btCD)
                   Assert.Equal("", f.txtPD.Text)
                   ' These are the same edge cases as in frmFunktionen: ± on an empty field gives
                   ' a lone minus, which R2G and G2R leave as it is, and ± leaves a lone comma
                   ' unchanged.
                   Klick(f.btPM) : Klick(f.btR2G) : Klick(f.btG2R)
                   Assert.Equal("-", f.txtPD.Text)
                   f.txtPD.Text = ","
                   Klick(f.btPM)
                   Assert.Equal(",", f.txtPD.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub StoredFunctionsLiveInFunctionsTxt()
        Ui.Run(Sub()
                   Dim Datei = ImProgrammordner("Functions.txt")
                   Dim f = OhneDatei("Functions.txt", modMain.arrFKT, AddressOf Oeffne)
                   Assert.Equal({"oberer Halbkreis mit R=A|SQR((A)*(A)-((X)*(X)))"}, File.ReadAllLines(Datei))
                   f.txtF.Text = "EXP((X))"
                   Dialog(Sub() Klick(f.btFKTStore), AddressOf Abbrechen)
                   Assert.Equal(1, File.ReadAllLines(Datei).Length)
                   Dialog(Sub() Klick(f.btFKTStore), Eingabe("e hoch x"))
                   Assert.Equal("e hoch x|EXP((X))", File.ReadAllLines(Datei)(1))
                   f.txtF.Text = ""
                   f.cbFunktionen.SelectedIndex = 1
                   Assert.Equal("EXP((X))", f.txtF.Text)
                   Dim t = Dialog(Sub() Klick(f.btCFKTStore), AddressOf Ok)
                   Assert.Contains("Wollen Sie wirklich die Funktion EXP((X)) löschen?", t)
                   Assert.Equal(1, File.ReadAllLines(Datei).Length)
                   Assert.Equal(1, f.cbFunktionen.Items.Count)
                   SpeichernScheitert("Functions.txt", modMain.arrFKT, f.btFKTStore)
               End Sub)
    End Sub

    ''' <summary>
    ''' Passes both help buttons to HilfeOeffnet, with frmHelpIntegral and Integral.pdf, the name
    ''' its Datei returns.
    ''' </summary>
    <Fact>
    Public Sub HelpAndQuestionMarkOpenTheHelpWindow()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   HilfeOeffnet(Function() Forms.frmHelpIntegral, "Integral.pdf", f.btHelp, f.btHilfe)
               End Sub)
    End Sub

End Class
