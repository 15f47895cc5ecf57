Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Funktionen
Imports Xunit

''' <summary>frmParameter: curves x(t), y(t).</summary>
Public Class ParameterTests

    Private Shared Function Oeffne() As frmParameter
        ' Besides opening the form, all eight curve fields are emptied, so an aZ in any test draws
        ' only what that test wrote.
        Dim f = Oeffnen(Function() Forms.frmParameter)
        For Each t In Felder(f) : t.Text = "" : Next
        Return f
    End Function

    ''' <summary>
    ''' The pairs go x then y: curve i uses Felder(2i) for x(t) and Felder(2i+1) for y(t).
    ''' </summary>
    Private Shared Function Felder(ByVal f As frmParameter) As TextBox()
        Return {f.txtFkt1xp, f.txtFkt1yp, f.txtFkt2xp, f.txtFkt2yp, f.txtFkt3xp, f.txtFkt3yp, f.txtFkt4xp, f.txtFkt4yp}
    End Function

    ''' <summary>
    ''' True when at least one pixel of Farbe lies in the area Um gives for the pixel of (x; y).
    ''' </summary>
    Private Shared Function Sieht(ByVal f As frmParameter, ByVal b As Bitmap, ByVal Farbe As Color, ByVal x As Double, ByVal y As Double) As Boolean
        Return Zaehle(b, Farbe, Um(Pixel(f, f.X0max, x, y))) > 0
    End Function

    <Fact>
    Public Sub EachCurvePlotsACircleAroundTheAxesCrossing()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Dim Z = {f.btFKT1P, f.btFKT2p, f.btFKT3p, f.btFKT4p}
                   Dim Farben = {f.lblF1p, f.lblF2p, f.lblF3p, f.lblF4p}
                   ' A = 5 makes each curve a circle of radius 5. (3; 4) lies on it since 9 + 16 =
                   ' 25, while the centre (0; 0) and (2; 2) inside must stay empty.
                   f.txtPAp.Text = "5"
                   For i = 0 To 3
                       Klick(f.btCFkt)
                       For Each t In Felder(f) : t.Text = "" : Next
                       Felder(f)(2 * i).Text = "(A)*COS((T))"
                       Felder(f)(2 * i + 1).Text = "(A)*SIN((T))"
                       Klick(Z(i))
                       Dim b = Bild(f.lblBG, f.X0max)
                       Dim Farbe = Farben(i).BackColor
                       For Each p In {New PointF(5, 0), New PointF(0, 5), New PointF(-5, 0), New PointF(0, -5), New PointF(3, 4)}
                           Assert.True(Sieht(f, b, Farbe, p.X, p.Y), "Kurve " & (i + 1) & " bei " & p.ToString())
                       Next
                       Assert.False(Sieht(f, b, Farbe, 0, 0))
                       Assert.False(Sieht(f, b, Farbe, 2, 2))
                   Next
                   ' Werteber. 1 .. 10 leaves out 0: circles of radius 2 around (-8; 5), (-3; 5), (2; 5), (7; 5).
                   f.txtIY1.Text = "1"
                   Klick(f.btCFkt)
                   For i = 0 To 3
                       ' x = 5i - 8 + 2·cos t puts the centres at -8, -3, 2 and 7. The checked
                       ' points are each circle's right side (5i - 6; 5), top (5i - 8; 7) and
                       ' bottom (5i - 8; 3).
                       Felder(f)(2 * i).Text = (5 * i - 8) & "+2*COS((T))"
                       Felder(f)(2 * i + 1).Text = "5+2*SIN((T))"
                   Next
                   Klick(f.btAlleZ)
                   Dim Kreise = Bild(f.lblBG, f.X0max)
                   For i = 0 To 3
                       For Each p In {New PointF(5 * i - 6, 5), New PointF(5 * i - 8, 7), New PointF(5 * i - 8, 3)}
                           Assert.True(Sieht(f, Kreise, Farben(i).BackColor, p.X, p.Y), "Kurve " & (i + 1) & " bei " & p.ToString())
                       Next
                   Next
                   ' Reset restores the y-range changed above.
                   Klick(f.btReset)
                   ' A segment ends where the curve is at the next t, so x = -3, -1, 1, 3 stay upright lines, also with 20 intervals.
                   f.txtIntervall.Text = "20"
                   Klick(f.btCFkt)
                   For i = 0 To 3
                       ' x stays at 2i - 3 (that is -3, -1, 1, 3) while y = T.
                       Felder(f)(2 * i).Text = (2 * i - 3) & "+(T)*0"
                       Felder(f)(2 * i + 1).Text = "(T)"
                   Next
                   Klick(f.btAlleZ)
                   Dim Senkrechte = Bild(f.lblBG, f.X0max)
                   For i = 0 To 3
                       Dim Oben = Pixel(f, f.X0max, 2 * i - 3, 1)
                       Dim Hoehe = Pixel(f, f.X0max, 2 * i - 3, -1).Y - Oben.Y
                       ' A 5-pixel strip around the line between y = 1 and y = -1 must show the
                       ' colour. An 8-pixel strip starting 4 pixels to the right must not, so no
                       ' segment slants sideways.
                       Assert.True(Zaehle(Senkrechte, Farben(i).BackColor, New Rectangle(Oben.X - 2, Oben.Y, 5, Hoehe)) > 0, "Kurve " & (i + 1))
                       Assert.Equal(0, Zaehle(Senkrechte, Farben(i).BackColor, New Rectangle(Oben.X + 4, Oben.Y, 8, Hoehe)))
                   Next
                   ' The interval count goes back to 2000.
                   f.txtIntervall.Text = "2000"
               End Sub)
    End Sub

    <Fact>
    Public Sub OnlyPositiveTAndTurnsSetTheRangeOfT()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' With x = T and y = 1, the horizontal line's extent shows the range of T.
                   f.txtFkt1xp.Text = "(T)"
                   f.txtFkt1yp.Text = "(T)*0+1"
                   f.cbF1.Checked = True
                   f.txtZ1p.Text = "1"
                   Klick(f.btCFkt) : Klick(f.btFKT1P)
                   Dim b = Bild(f.lblBG, f.X0max)
                   ' T from 0 to 2 Pi.
                   Assert.True(Sieht(f, b, f.lblF1p.BackColor, 5.5, 1))
                   Assert.False(Sieht(f, b, f.lblF1p.BackColor, -2, 1))
                   f.cbF1.Checked = False
                   f.txtZ1p.Text = "1,5"
                   Klick(f.btCFkt) : Klick(f.btFKT1P)
                   b = Bild(f.lblBG, f.X0max)
                   ' T from -1,5 Pi to 1,5 Pi.
                   Assert.True(Sieht(f, b, f.lblF1p.BackColor, -4.4, 1))
                   Assert.False(Sieht(f, b, f.lblF1p.BackColor, -5.5, 1))
                   ' One turn is put back as the starting value.
                   f.txtZ1p.Text = "1"
               End Sub)
    End Sub

    <Fact>
    Public Sub ACurveWithAnEmptyParameterIsRefused()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' B is empty while formula 2 uses (B). The message names B and Formel2, and
                   ' curve 2's colour must not appear.
                   f.txtPBp.Text = ""
                   f.txtFkt2xp.Text = "(B)*COS((T))"
                   f.txtFkt2yp.Text = "SIN((T))"
                   Klick(f.btCFkt)
                   Dim t = Dialog(Sub() Klick(f.btFKT2p), AddressOf Ok)
                   Assert.Contains("Parameter B ist in Formel2", t)
                   Assert.Equal(0, Zaehle(Bild(f.lblBG, f.X0max), f.lblF2p.BackColor))
               End Sub)
    End Sub

    <Fact>
    Public Sub AZPlotsAllCurvesCFClearsAndRResets()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Dim Farben = {f.lblF1p, f.lblF2p, f.lblF3p, f.lblF4p}
                   For i = 0 To 3
                       Felder(f)(2 * i).Text = "(T)"
                       ' Curve i is x = T, y = 2i - 4, which gives horizontal lines at -4, -2, 0
                       ' and 2, each checked at x = 1.
                       Felder(f)(2 * i + 1).Text = "(T)*0+" & (i * 2 - 4)
                   Next
                   Klick(f.btAlleZ)
                   Dim b = Bild(f.lblBG, f.X0max)
                   For i = 0 To 3
                       Assert.True(Sieht(f, b, Farben(i).BackColor, 1, i * 2 - 4), "Kurve " & (i + 1))
                   Next
                   ' With 0 turns, aZ comes back without drawing.
                   Dim Umlaeufe = {f.txtZ1p, f.txtZ2p, f.txtZ3p, f.txtZ4p}
                   For Each z In Umlaeufe : z.Text = "0" : Next
                   Klick(f.btAlleZ)
                   ' After aZ with every turn count at 0, lblWarten must not be visible.
                   Assert.False(f.lblWarten.Visible)
                   For Each z In Umlaeufe : z.Text = "1" : Next
                   Klick(f.btCFkt)
                   b = Bild(f.lblBG, f.X0max)
                   For i = 0 To 3
                       Assert.Equal(0, Zaehle(b, Farben(i).BackColor))
                   Next
                   ' The range, step and zoom are changed, and Reset must restore all seven
                   ' values.
                   f.txtIX1.Text = "-5" : f.txtYA.Text = "2" : f.lblZoom.Text = "10"
                   Klick(f.btReset)
                   Assert.Equal({"-10", "10", "-10", "10", "1", "1", "1"},
                                {f.txtIX1.Text, f.txtIX2.Text, f.txtIY1.Text, f.txtIY2.Text, f.txtXA.Text, f.txtYA.Text, f.lblZoom.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub GridLinesStandOnTheAxesStepAndSwitchOff()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Dim Achse = f.lblFHA.BackColor
                   ' With -10 to 10 and step 1, there are 20 units across X0max pixels, so grid
                   ' lines stand X0max/20 apart, counted from the axes at modMain.X0 and
                   ' modMain.Y0. Each 3-pixel strip, vertical and horizontal, must be over 80 %
                   ' grid colour.
                   Dim Schritt = f.X0max / 20
                   Dim b = Bild(f.lblBG, f.X0max)
                   For k = -3 To 3
                       Dim x = CInt(modMain.X0 + k * Schritt)
                       Assert.True(Zaehle(b, Achse, New Rectangle(x - 1, 0, 3, f.X0max)) > f.X0max * 0.8, "senkrecht " & k)
                       Dim y = CInt(modMain.Y0 + k * Schritt)
                       Assert.True(Zaehle(b, Achse, New Rectangle(0, y - 1, f.X0max, 3)) > f.X0max * 0.8, "waagerecht " & k)
                   Next
                   Dim MitGitter = Zaehle(b, Achse)
                   Klick(f.btHilfslinien)
                   ' With the grid off, fewer than a quarter of the reference grid pixels remain.
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), Achse) < MitGitter / 4)
                   Klick(f.btHilfslinien)
                   ' A new range moves the axes: with x from 0 to 20 the y-axis is at the left edge.
                   f.txtIX1.Text = "0" : f.txtIX2.Text = "20"
                   Pump()
                   Assert.Equal(0L, modMain.X0)
                   ' With x from 0 to 20, x = 10 lies at X0max \ 2 (integer division), and a full
                   ' vertical grid line must stand there.
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), Achse, New Rectangle(f.X0max \ 2 - 1, 0, 3, f.X0max)) > f.X0max * 0.8)
                   Klick(f.btReset)
                   BereichNachYAbst(f, f.X0max, Achse)
               End Sub)
    End Sub

    <Fact>
    Public Sub LeftClickNamesThePoint()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Dim p = Pixel(f, f.X0max, 5, -2.5)
                   ' A left click at the pixel of (5; -2,5) writes that point into lblPo with the
                   ' prefix "Po1".
                   Maus(f.lblBG, MouseButtons.Left, p.X, p.Y)
                   Assert.Equal("Po1( 5 ; -2,5 )", f.lblPo.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ColoursComeFromTheColourDialog()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' The colours come from f.ColorDialog: Yellow for the background, Blue for the
                   ' axes, and Cyan for curve 4 once x = T, y = T is drawn. White and black are
                   ' put back afterwards.
                   Dialog(Sub() Klick(f.cbBackC), Farbe(f.ColorDialog, Color.Yellow))
                   Assert.Equal(Color.Yellow, f.lblBG.BackColor)
                   Dialog(Sub() Klick(f.cbAHC), Farbe(f.ColorDialog, Color.Blue))
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), Color.Blue) > 1000)
                   Dialog(Sub() Klick(f.lblF4p), Farbe(f.ColorDialog, Color.Cyan))
                   f.txtFkt4xp.Text = "(T)" : f.txtFkt4yp.Text = "(T)"
                   Klick(f.btFKT4p)
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), Color.Cyan) > 100)
                   Dialog(Sub() Klick(f.cbBackC), Farbe(f.ColorDialog, Color.White))
                   Dialog(Sub() Klick(f.cbAHC), Farbe(f.ColorDialog, Color.Black))
               End Sub)
    End Sub

    <Fact>
    Public Sub KeypadsSignAndClearButtons()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' With every parameter option cleared, the keys write into txtF, building
                   ' "COS((T))*3".
                   For Each r In {f.rbA, f.rbB, f.rbC, f.rbD, f.rbF, f.rbG} : r.Checked = False : Next
                   Klick(f.btC)
                   For Each b In {f.btCOS, f.btVarT, f.btKZ, f.btMal, f.bt3}
                       Klick(b)
                   Next
                   Assert.Equal("COS((T))*3", f.txtF.Text)
                   Klick(f.btC)
                   Assert.Equal("", f.txtF.Text)
                   ' With a parameter checked, the digits go into its field.
                   f.rbC.Checked = True
                   f.txtPCp.Text = ""
                   ' With rbC checked, 4, comma and 2 build "4,2" in txtPCp and the sign key makes
                   ' it "-4,2", while txtF stays empty. CC clears the field, and a lone "," is not
                   ' negated.
                   Klick(f.bt4) : Klick(f.btKom) : Klick(f.bt2)
                   Klick(f.btPM)
                   Assert.Equal("-4,2", f.txtPCp.Text)
                   Assert.Equal("", f.txtF.Text)
                   Klick(f.btCC)
                   Assert.Equal("", f.txtPCp.Text)
                   f.txtPCp.Text = ","
                   Klick(f.btPM)
                   Assert.Equal(",", f.txtPCp.Text)
                   f.rbC.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickMovesFormulasAndCClearsAField()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' The helper gets the formula box, the option for the y-field of curve 3, that
                   ' field, btCF6 and the formula to move.
                   DoppelklickUndC(f.txtF, f.ob3yp, f.txtFkt3yp, f.btCF6, "SIN((T))")
               End Sub)
    End Sub

    <Fact>
    Public Sub StoredFunctionsLiveInFunctionsParamTxt()
        Ui.Run(Sub()
                   Dim Datei = ImProgrammordner("FunctionsParam.txt")
                   ' Opening without FunctionsParam.txt leaves two default lines in the file, the
                   ' x and y parts of one curve, each of the form "name|formula".
                   Dim f = OhneDatei("FunctionsParam.txt", modMain.arrFKTP, AddressOf Oeffne)
                   Dim Zeilen = File.ReadAllLines(Datei)
                   Assert.Equal(2, Zeilen.Length)
                   Assert.StartsWith("Epizykloide mit R=A, r = B, a = C; x-Anteil|", Zeilen(0))
                   Assert.StartsWith("Epizykloide mit R=A, r = B, a = C; y-Anteil|", Zeilen(1))
                   Assert.Equal(2, f.cbFunktionenP.Items.Count)
                   f.txtF.Text = "(T)^2"
                   ' Cancelling the name prompt writes nothing.
                   Dialog(Sub() Klick(f.cbSpeichernP), AddressOf Abbrechen)
                   Assert.Equal(2, File.ReadAllLines(Datei).Length)
                   Dialog(Sub() Klick(f.cbSpeichernP), Eingabe("Quadrat"))
                   Assert.Equal("Quadrat|(T)^2", File.ReadAllLines(Datei)(2))
                   ' "Quadrat" is appended as the third line. Its combo box entry is prefixed with
                   ' its 1-based position, "3|".
                   Assert.Equal("3|Quadrat", f.cbFunktionenP.Items(2))
                   f.cbFunktionenP.SelectedIndex = 0
                   ' Picking the first entry puts the formula part of the first line into txtF.
                   Assert.Equal(Zeilen(0).Split("|"c)(1), f.txtF.Text)
                   f.cbFunktionenP.SelectedIndex = 2
                   Dim t = Dialog(Sub() Klick(f.btCFKTp), AddressOf Ok)
                   Assert.Contains("Wollen Sie wirklich die Funktion (T)^2 löschen?", t)
                   ' After confirming the deletion, the file again equals the original two lines.
                   Assert.Equal(Zeilen, File.ReadAllLines(Datei))
                   Assert.Equal(2, f.cbFunktionenP.Items.Count)
                   SpeichernScheitert("FunctionsParam.txt", modMain.arrFKTP, f.cbSpeichernP)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpOpensItsWindow()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' Only btHelp is passed here as a button that opens the help.
                   HilfeOeffnet(Function() Forms.frmHelpFunktionenParam, "FunktionenParam.pdf", f.btHelp)
               End Sub)
    End Sub

End Class
