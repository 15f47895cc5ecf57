Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Funktionen
Imports Xunit

''' <summary>frmKurvendiskussion: polynomials up to degree 4.</summary>
Public Class KurvendiskussionTests

    ''' <summary>
    ''' Each test opens the form through Oeffnen with Forms.frmKurvendiskussion, so the tests share
    ''' one way of getting the form and several of them put controls back to their starting state at
    ''' the end.
    ''' </summary>
    Private Shared Function Oeffne() As frmKurvendiskussion
        Return Oeffnen(Function() Forms.frmKurvendiskussion)
    End Function

    ''' <summary>
    ''' Fills the five coefficient boxes from k in the order A to E, then presses start; k needs at
    ''' least five entries or k(4) fails. A belongs to x^4 and E is the constant: 1, 1, -7, -1, 6 is
    ''' x^4+x^3-7x^2-x+6, whose derivative 4x^3+3x^2-14x-1 is the expected txtFKT2.
    ''' </summary>
    Private Shared Sub Diskutiere(ByVal f As frmKurvendiskussion, ByVal ParamArray k As String())
        f.txtA.Text = k(0) : f.txtB.Text = k(1) : f.txtC.Text = k(2) : f.txtD.Text = k(3) : f.txtE.Text = k(4)
        Klick(f.btStartKD)
    End Sub

    ''' <summary>
    ''' Builds the text the assertions compare against: "(x; y)" from the two controls' Text, plus a
    ''' space and the label's text when a min/max label is passed, e.g. "(1,5742; -2,8789) min".
    ''' </summary>
    Private Shared Function Punkt(ByVal x As Control, ByVal y As Control, Optional ByVal Art As Label = Nothing) As String
        Return "(" & x.Text & "; " & y.Text & ")" & If(Art Is Nothing, "", " " & Art.Text)
    End Function

    <Fact>
    Public Sub DegreeFourFindsZerosExtremaAndInflectionPoints()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Diskutiere(f, "1", "1", "-7", "-1", "6")
                   Assert.Equal("+4*(X)^3+3*(X)^2-14*(X)-1", f.txtFKT2.Text)
                   ' Each of -3, 2, -1, 1 makes x^4+x^3-7x^2-x+6 zero, e.g. at 2: 16+8-28-2+6 = 0.
                   ' At degree four the zeros are expected as whole numbers without decimals,
                   ' unlike the cubic zeros in LowerDegrees.
                   Assert.Equal({"-3", "2", "-1", "1"}, {f.txtP01X.Text, f.txtP02X.Text, f.txtP03X.Text, f.txtP04X.Text})
                   ' The extrema are the three zeros of the derivative shown in txtFKT2, each with
                   ' its y-value and kind: minima at 1,5742 and -2,2537, the maximum at -0,0705
                   ' between them.
                   Assert.Equal({"(1,5742; -2,8789) min", "(-2,2537; -12,9495) min", "(-0,0705; 6,0354) max"},
                                {Punkt(f.txtPE1X, f.txtPE1Y, f.lblMMPE1), Punkt(f.txtPE2X, f.txtPE2Y, f.lblMMPE2), Punkt(f.txtPE3X, f.txtPE3Y, f.lblMMPE3)})
                   ' Inflection points solve 12x^2+6x-14 = 0: x = (-6 ± √708)/24 gives 0,8587 and
                   ' -1,3587. The y-axis point (0; 6) is the constant E, written without decimals.
                   Assert.Equal({"(0,8587; 1,1568)", "(-1,3587; -4,6638)", "(0; 6)"},
                                {Punkt(f.txtPW1X, f.txtPW1Y), Punkt(f.txtPW2X, f.txtPW2Y), Punkt(f.txtPYX, f.txtPYY)})
               End Sub)
    End Sub

    <Fact>
    Public Sub LowerDegrees()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' This is x^3 - x. Its zeros 1, -1, 0 are shown with four decimals. The extrema
                   ' lie at ±1/√3 ≈ ±0,5774, where y = x^3 - x = ∓0,3849.
                   Diskutiere(f, "0", "1", "0", "-1", "0")
                   Assert.Equal({"1,0000", "-1,0000", "0,0000"}, {f.txtP01X.Text, f.txtP02X.Text, f.txtP03X.Text})
                   Assert.Equal({"(0,5774; -0,3849) min", "(-0,5774; 0,3849) max"},
                                {Punkt(f.txtPE1X, f.txtPE1Y, f.lblMMPE1), Punkt(f.txtPE2X, f.txtPE2Y, f.lblMMPE2)})
                   ' A cubic's double zero stands beside its single zero.
                   Diskutiere(f, "0", "1", "0", "-3", "2")
                   ' x^3-3x+2 = (x-1)^2(x+2). The double zero 1 is listed once, so the third zero
                   ' box stays empty.
                   Assert.Equal({"-2,0000", "1,0000", ""}, {f.txtP01X.Text, f.txtP02X.Text, f.txtP03X.Text})
                   ' A quadratic without real zeros still has its extremum.
                   Diskutiere(f, "0", "0", "1", "0", "1")
                   ' x^2+1 has no real zero, so txtP01X stays empty, while its minimum at the
                   ' vertex is still filled in.
                   Assert.Equal("", f.txtP01X.Text)
                   Assert.Equal("(0,0000; 1,0000) min", Punkt(f.txtPE1X, f.txtPE1Y, f.lblMMPE1))
                   ' 2x - 4 has the single zero 2. The y-axis point takes E = -4 and is again
                   ' written without decimals.
                   Diskutiere(f, "0", "0", "0", "2", "-4")
                   Assert.Equal("2,0000", f.txtP01X.Text)
                   Assert.Equal("(0; -4)", Punkt(f.txtPYX, f.txtPYY))
                   ' Empty coefficients count as 0: x^2 - 1.
                   Diskutiere(f, "", "", "1", "0", "-1")
                   Assert.Equal({"1,0000", "-1,0000"}, {f.txtP01X.Text, f.txtP02X.Text})
                   Assert.Equal("(0,0000; -1,0000) min", Punkt(f.txtPE1X, f.txtPE1Y, f.lblMMPE1))
                   Assert.Equal("(0; -1)", Punkt(f.txtPYX, f.txtPYY))
               End Sub)
    End Sub

    <Fact>
    Public Sub EachZButtonPlotsItsFieldAndAZCFClear()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' The five formula fields, their draw buttons and their colour labels share an
                   ' index, so Felder(i) is drawn by Z(i) in Farben(i).BackColor.
                   Dim Felder = {f.txtFKT1, f.txtFKT2, f.txtFKT3, f.txtFKT4, f.txtHilfsgleichung}
                   Dim Z = {f.btF1, f.btZ2, f.btZ3, f.btZ4, f.btZHG}
                   Dim Farben = {f.lblF1, f.lblF2, f.lblF3, f.lblF4, f.lblF5}
                   For i = 0 To 4
                       Klick(f.btCFkt)
                       For Each t In Felder : t.Text = "" : Next
                       ' (X)*0 + (i-2) is the constant i-2, which gives horizontal lines at -2 to
                       ' 2, while X still appears in the formula.
                       Felder(i).Text = "(X)*0+" & (i - 2)
                       Klick(Z(i))
                       Dim b = Bild(f.lblBG, f.X0max)
                       ' The field's colour must appear near (5; i-2), on its line. It must not
                       ' appear at (5; i), two units above, because only this field was drawn
                       ' after CFkt.
                       Assert.True(Zaehle(b, Farben(i).BackColor, Um(Pixel(f, f.X0max, 5, i - 2))) > 0, "Z" & (i + 1))
                       Assert.Equal(0, Zaehle(b, Farben(i).BackColor, Um(Pixel(f, f.X0max, 5, i))))
                   Next
                   For i = 0 To 4
                       Felder(i).Text = "(X)*0+" & (i - 2)
                   Next
                   ' CFkt runs before aZ so that the picture holds only what aZ draws. The lines
                   ' are checked at x = -5 this time.
                   Klick(f.btCFkt)
                   Klick(f.btAlleZ)
                   Dim a = Bild(f.lblBG, f.X0max)
                   For i = 0 To 4
                       Assert.True(Zaehle(a, Farben(i).BackColor, Um(Pixel(f, f.X0max, -5, i - 2))) > 0, "aZ " & (i + 1))
                   Next
                   GleicheEnden(f, f.btAlleZ)
                   Klick(f.btCFkt)
                   ' After CFkt none of the five colours is left anywhere in the picture.
                   a = Bild(f.lblBG, f.X0max)
                   For i = 0 To 4
                       Assert.Equal(0, Zaehle(a, Farben(i).BackColor))
                   Next
                   ' A root is drawn where it is defined; the points left of 0 are passed over.
                   f.txtFKT1.Text = "SQR((X))"
                   Klick(f.btF1)
                   ' √4 = 2, so SQR((X)) must show its colour near (4; 2).
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), f.lblF1.BackColor, Um(Pixel(f, f.X0max, 4, 2))) > 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub PointZoomAndReset()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Dim p = Pixel(f, f.X0max, -2, 3)
                   ' A left click at the pixel of (-2; 3) writes that point into lblPo.
                   Maus(f.lblBG, MouseButtons.Left, p.X, p.Y)
                   Assert.Contains("-2 ; 3", f.lblPo.Text)
                   p = Pixel(f, f.X0max, 5, 5)
                   ' A right click at (5; 5) zooms by 10 around the point. Both ranges shrink from
                   ' 20 to 2 units (4 to 6), the steps shrink from 1 to 0,1, and lblZoom shows 10.
                   Maus(f.lblBG, MouseButtons.Right, p.X, p.Y)
                   Assert.Equal({"4", "6", "4", "6", "0,1", "0,1", "10"},
                                {f.txtIX1.Text, f.txtIX2.Text, f.txtIY1.Text, f.txtIY2.Text, f.txtXA.Text, f.txtYA.Text, f.lblZoom.Text})
                   ' Reset brings back the ranges -10 to 10, steps 1 and zoom 1.
                   Klick(f.btReset)
                   Assert.Equal({"-10", "10", "-10", "10", "1", "1", "1"},
                                {f.txtIX1.Text, f.txtIX2.Text, f.txtIY1.Text, f.txtIY2.Text, f.txtXA.Text, f.txtYA.Text, f.lblZoom.Text})
                   ZoomAmEndeUndOhneSchritt(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub GridSwitchesRangesRedrawAndColoursComeFromTheDialog()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' This count of grid-colour pixels with the grid on is the reference. Switching
                   ' the grid off must leave under a quarter of it, and the second click turns the
                   ' grid back on.
                   Dim MitGitter = Zaehle(Bild(f.lblBG, f.X0max), f.lblFHA.BackColor)
                   Klick(f.btHilfslinien)
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), f.lblFHA.BackColor) < MitGitter / 4)
                   Klick(f.btHilfslinien)
                   ' Once the new lower x-limit of 0 is processed, modMain.X0 becomes 0.
                   f.txtIX1.Text = "0"
                   Pump()
                   Assert.Equal(0L, modMain.X0)
                   Klick(f.btReset)
                   ' A step written as 0,0 draws no grid and does not hang.
                   f.txtXA.Text = "0,0"
                   Klick(f.btHilfslinien) : Klick(f.btHilfslinien)
                   f.txtXA.Text = "1"
                   BereichNachYAbst(f, f.X0max, f.lblFHA.BackColor)
                   ' Each colour button opens f.ColorDialog. The picked colour becomes the
                   ' background, the axis and grid colour (over 1000 blue pixels) or curve 2's
                   ' colour (over 100 cyan pixels after drawing y = x).
                   Dialog(Sub() Klick(f.cbBackC), Farbe(f.ColorDialog, Color.Yellow))
                   Assert.Equal(Color.Yellow, f.lblBG.BackColor)
                   Dialog(Sub() Klick(f.cbAHC), Farbe(f.ColorDialog, Color.Blue))
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), Color.Blue) > 1000)
                   Dialog(Sub() Klick(f.lblF2), Farbe(f.ColorDialog, Color.Cyan))
                   f.txtFKT2.Text = "(X)"
                   Klick(f.btZ2)
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), Color.Cyan) > 100)
                   ' The background and axes are set back to white and black.
                   Dialog(Sub() Klick(f.cbBackC), Farbe(f.ColorDialog, Color.White))
                   Dialog(Sub() Klick(f.cbAHC), Farbe(f.ColorDialog, Color.Black))
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorKeypadAndResultToX()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Klick(f.btC)
                   ' These seven keys in this order must build "((X))^2+1".
                   For Each b In {f.btKA, f.btVarX, f.btKZ, f.btHoch, f.bt2, f.btPlus, f.bt1}
                       Klick(b)
                   Next
                   Assert.Equal("((X))^2+1", f.txtF.Text)
                   f.txtX.Text = "3"
                   ' 3^2 + 1 = 10.
                   Klick(f.btGleich)
                   Assert.Equal("10", f.lblErgebnis.Text)
                   f.txtX.Text = ""
                   ' Double-clicking the result copies it into the emptied txtX.
                   Doppelklick(f.lblErgebnis)
                   Assert.Equal("10", f.txtX.Text)
                   Klick(f.btC)
                   For Each b In {f.btPI, f.btMal, f.btVarX}
                       Klick(b)
                   Next
                   f.txtX.Text = "2"
                   Klick(f.btGleich)
                   ' π·2 is shown as 6,28318530717958, with a comma as the decimal separator.
                   Assert.Equal("6,28318530717958", f.lblErgebnis.Text)
                   Klick(f.btC)
                   Assert.Equal("", f.txtF.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReturnMovesOnAndCKoClearsCoefficientsAndResults()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Diskutiere(f, "1", "1", "-7", "-1", "6")
                   Dim Folge = {f.txtA, f.txtB, f.txtC, f.txtD, f.txtE, f.txtP01X, f.txtA}
                   ' Folge(2) to Folge(5) are txtC, txtD, txtE and txtP01X. Return in each must
                   ' move the focus to the next entry, ending back at txtA, and txtB must keep its
                   ' 1 throughout.
                   For i = 2 To 5
                       Taste(Folge(i), ChrW(13))
                       Assert.True(Folge(i + 1).Focused, Folge(i).Name)
                       Assert.Equal("1", f.txtB.Text)
                   Next
                   Diskutiere(f, "1", "1", "-7", "-1", "6")
                   ' CKo must empty the five coefficients and the results, checked on the first
                   ' zero and the first extremum.
                   Klick(f.btCKo)
                   Assert.Equal({"", "", "", "", "", "", ""}, {f.txtA.Text, f.txtB.Text, f.txtC.Text, f.txtD.Text, f.txtE.Text, f.txtP01X.Text, f.txtPE1X.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickMovesFormulasAndPointsIntoTxtF()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Diskutiere(f, "1", "1", "-7", "-1", "6")
                   ' Double-clicking a formula box copies its text into txtF. A point box instead
                   ' writes "name = value", as in "P01X = -3".
                   Doppelklick(f.txtFKT2)
                   Assert.Equal("+4*(X)^3+3*(X)^2-14*(X)-1", f.txtF.Text)
                   Doppelklick(f.txtP01X)
                   Assert.Equal("P01X = -3", f.txtF.Text)
                   DoppelklickUndC(f.txtF, f.obF4, f.txtFKT4, f.btCF4, "(X)^2")
                   ' obF1 is checked again so that it is back in its starting state.
                   f.obF1.Checked = True
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpAndQuestionMarkOpenTheHelpWindow()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' HilfeOeffnet gets the help form, its PDF name and both buttons that should
                   ' open it.
                   HilfeOeffnet(Function() Forms.frmHelpKD, "Kurvendiskussion.pdf", f.btHelp, f.btHilfe)
               End Sub)
    End Sub

End Class
