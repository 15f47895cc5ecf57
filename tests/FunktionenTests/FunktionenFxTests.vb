Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Funktionen
Imports Xunit

''' <summary>frmFunktionen: f(x) in six fields.</summary>
Public Class FunktionenFxTests

    ''' <summary>
    ''' Hands Oeffnen a function rather than the form, so the default instance is fetched where
    ''' Oeffnen calls it.
    ''' </summary>
    Private Shared Function Oeffne() As frmFunktionen
        Return Oeffnen(Function() Forms.frmFunktionen)
    End Function

    ''' <summary>
    ''' Maps graph coordinates to a pixel of lblBG and takes the picture's side from the form's
    ''' X0max.
    ''' </summary>
    Private Shared Function Pixel(ByVal f As frmFunktionen, ByVal x As Double, ByVal y As Double) As Point
        Return Ui.Pixel(f, f.X0max, x, y)
    End Function

    ''' <summary>
    ''' Built anew on each access. Index i here and in Farben belong to one plot field, whose curve
    ''' is drawn in label i's BackColor, as the tests below check.
    ''' </summary>
    Private Shared ReadOnly Property Felder(ByVal f As frmFunktionen) As TextBox()
        Get
            Return {f.txtFKT1, f.txtFKT2, f.txtFKT3, f.txtFKT4, f.txtFKT5, f.txtFKT6}
        End Get
    End Property

    Private Shared ReadOnly Property Farben(ByVal f As frmFunktionen) As Label()
        Get
            Return {f.lblF1, f.lblF2, f.lblF3, f.lblF4, f.lblF5, f.lblF6}
        End Get
    End Property

    ''' <summary>
    ''' For each field i, A = i - 3 turns the formula into a constant; for i = 0, field 1 draws y =
    ''' -3 through Z1. The curve must pass near (5; i - 3) and leave no pixel of its colour two
    ''' units higher, which pins its height. CF at the start of each round leaves only that round's
    ''' line.
    ''' </summary>
    <Fact>
    Public Sub EachZButtonPlotsItsFieldInItsColourAtTheRightPlace()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Dim Z = {f.btF1, f.btF2, f.btF3, f.btF4, f.btF5, f.btF6}
                   For i = 0 To 5
                       Klick(f.btCFkt)
                       For Each t In Felder(f) : t.Text = "" : Next
                       ' A horizontal line at y = i - 3, with a parameter in it.
                       f.txtPA.Text = CStr(i - 3)
                       Felder(f)(i).Text = "(X)*0+(A)"
                       Klick(Z(i))
                       Dim b = Bild(f.lblBG, f.X0max)
                       Dim Farbe = Farben(f)(i).BackColor
                       Assert.True(Zaehle(b, Farbe, Um(Pixel(f, 5, i - 3))) > 0, "Z" & (i + 1))
                       Assert.Equal(0, Zaehle(b, Farbe, Um(Pixel(f, 5, i - 1))))
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' The fields get the constants -3 to 2, one per field, so AZ draws six horizontal lines. Each
    ''' line is looked for at x = -5, left of the origin, and after CF none of the six colours may
    ''' remain anywhere in the picture.
    ''' </summary>
    <Fact>
    Public Sub AZPlotsAllFieldsAndCFClearsThem()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   For i = 0 To 5
                       Felder(f)(i).Text = "(X)*0+" & (i - 3)
                   Next
                   Klick(f.btAlleZ)
                   Dim b = Bild(f.lblBG, f.X0max)
                   For i = 0 To 5
                       Assert.True(Zaehle(b, Farben(f)(i).BackColor, Um(Pixel(f, -5, i - 3))) > 0, "Feld " & (i + 1))
                   Next
                   GleicheEnden(f, f.btAlleZ)
                   Klick(f.btCFkt)
                   b = Bild(f.lblBG, f.X0max)
                   For i = 0 To 5
                       Assert.Equal(0, Zaehle(b, Farben(f)(i).BackColor))
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' '2*X' lacks the brackets that the accepted formulas put round X, and it is refused with a
    ''' message in the dialog and in lblErgebnis. A formula using (A) while txtPA is empty is
    ''' refused too, and nothing appears in field 1's colour.
    ''' </summary>
    <Fact>
    Public Sub BadFormulasAreRefused()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Klick(f.btCFkt)
                   f.txtFKT1.Text = "2*X"
                   Dim t = Dialog(Sub() Klick(f.btF1), AddressOf Ok)
                   Assert.Contains("Formel enthält Fehler", t)
                   Assert.Equal("Formel enthält Fehler", f.lblErgebnis.Text)
                   f.txtPA.Text = ""
                   f.txtFKT1.Text = "(A)*(X)"
                   t = Dialog(Sub() Klick(f.btF1), AddressOf Ok)
                   Assert.Contains("Parameter A ist gesetzt", t)
                   Assert.Equal(0, Zaehle(Bild(f.lblBG, f.X0max), f.lblF1.BackColor))
               End Sub)
    End Sub

    ''' <summary>
    ''' Assumes the default range -10 .. 10 on both axes, so the centre pixel X0max \ 2 is the
    ''' origin. Zooming in at (5; 5) shrinks each range from width 20 to 0,2 around the point. That
    ''' factor of 100 shows in lblZoom and also cuts the steps from 1 to 0,01. The expected texts
    ''' use the decimal comma.
    ''' </summary>
    <Fact>
    Public Sub ResetAndZoom()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   ' Left click in the centre names the origin.
                   Maus(f.lblBG, MouseButtons.Left, f.X0max \ 2, f.X0max \ 2)
                   Assert.Equal("Po1( 0 ; 0 )", f.lblPo.Text)
                   ' Right click at (5; 5) zooms in around it.
                   Dim p = Pixel(f, 5, 5)
                   Maus(f.lblBG, MouseButtons.Right, p.X, p.Y)
                   Assert.Equal({"4,9", "5,1", "4,9", "5,1", "0,01", "0,01", "100"},
                                {f.txtIX1.Text, f.txtIX2.Text, f.txtIY1.Text, f.txtIY2.Text, f.txtXA.Text, f.txtYA.Text, f.lblZoom.Text})
                   Klick(f.btReset)
                   Assert.Equal({"-10", "10", "-10", "10", "1", "1", "1"},
                                {f.txtIX1.Text, f.txtIX2.Text, f.txtIY1.Text, f.txtIY2.Text, f.txtXA.Text, f.txtYA.Text, f.lblZoom.Text})
                   ZoomAmEndeUndOhneSchritt(f)
               End Sub)
    End Sub

    ''' <summary>
    ''' Turning the grid off relabels the button to offer switching it back on. The axes alone must
    ''' still give over 1000 pixels but under a quarter of the count with the grid. Switching back
    ''' must restore the exact earlier count, so a redraw gives the same picture.
    ''' </summary>
    <Fact>
    Public Sub GridSwitchesAndRangesRedrawTheAxes()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Dim Achse = f.lblFHA.BackColor
                   Dim MitGitter = Zaehle(Bild(f.lblBG, f.X0max), Achse)
                   Klick(f.btHilfslinien)
                   Assert.Equal("Hilfslinien EIN", f.btHilfslinien.Text)
                   Dim OhneGitter = Zaehle(Bild(f.lblBG, f.X0max), Achse)
                   Assert.True(OhneGitter > 1000 And OhneGitter < MitGitter / 4, OhneGitter & " / " & MitGitter)
                   Klick(f.btHilfslinien)
                   Assert.Equal(MitGitter, Zaehle(Bild(f.lblBG, f.X0max), Achse))
                   ' Werteber. 0 .. 10: the x-axis lies on the bottom edge, the y-axis in the middle.
                   f.txtIY1.Text = "0"
                   ' Setting txtIY1 redraws without a button click once Pump has run. With x still
                   ' at -10 .. 10, the y-axis falls in the three-pixel strip round the centre
                   ' column, and that strip must hold more than one full column's worth, X0max
                   ' pixels.
                   Pump()
                   Dim Spalte = New Rectangle(f.X0max \ 2 - 1, 0, 3, f.X0max)
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), Achse, Spalte) > f.X0max, "y-Achse")
                   ' Reset comes first, so BereichNachYAbst starts from the default ranges.
                   Klick(f.btReset)
                   BereichNachYAbst(f, f.X0max, Achse)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each chosen colour is checked through its effect: lblBG's BackColor, over 1000 blue pixels
    ''' for the axes, and over 100 cyan ones for y = x plotted from field 3.
    ''' </summary>
    <Fact>
    Public Sub ColoursComeFromTheColourDialog()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Dialog(Sub() Klick(f.cbBackC), Farbe(f.ColorDialog, Color.Yellow))
                   Assert.Equal(Color.Yellow, f.lblBG.BackColor)
                   Dialog(Sub() Klick(f.cbAHC), Farbe(f.ColorDialog, Color.Blue))
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), Color.Blue) > 1000)
                   Dialog(Sub() Klick(f.lblF3), Farbe(f.ColorDialog, Color.Cyan))
                   f.txtFKT3.Text = "(X)"
                   Klick(f.btF3)
                   Assert.True(Zaehle(Bild(f.lblBG, f.X0max), Color.Cyan) > 100)
                   ' Sets white, black and green and empties field 3 again, undoing every change
                   ' this test made.
                   Dialog(Sub() Klick(f.cbBackC), Farbe(f.ColorDialog, Color.White))
                   Dialog(Sub() Klick(f.cbAHC), Farbe(f.ColorDialog, Color.Black))
                   Dialog(Sub() Klick(f.lblF3), Farbe(f.ColorDialog, Color.Green))
                   f.txtFKT3.Text = ""
               End Sub)
    End Sub

    ''' <summary>
    ''' With A = 1,5, (A)^2 + SQR(16) = 2,25 + 4 = 6,25; the result is shown in lblErgebnis and also
    ''' copied into txtX.
    ''' </summary>
    <Fact>
    Public Sub CalculatorEvaluatesWithParametersAndHandsTheResultToX()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   f.txtPA.Text = "1,5"
                   f.txtF.Text = "(A)^2+SQR(16)"
                   Klick(f.btGleich)
                   Assert.Equal("6,25", f.lblErgebnis.Text)
                   Assert.Equal("6,25", f.txtX.Text)
                   ' ^ binds tighter than the sign, and its exponent may carry one.
                   f.txtF.Text = "-2^2+2^-1"
                   Klick(f.btGleich)
                   ' -(2^2) + 2^(-1) = -4 + 0,5 = -3,5.
                   Assert.Equal("-3,5", f.lblErgebnis.Text)
                   ' An invalid call or a division by zero shows ERROR.
                   For Each Formel In {"SQR(-1)", "1/(2-2)"}
                       f.txtF.Text = Formel
                       Klick(f.btGleich)
                       Assert.Equal("ERROR", f.lblErgebnis.Text)
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' The expected text shows what the keys add: btSIN, btVarX and btKZ together give SIN((X)),
    ''' then +, 2, the comma and 5 follow as typed.
    ''' </summary>
    <Fact>
    Public Sub KeypadsSignClearAndAngles()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   Klick(f.btC)
                   For Each b In {f.btSIN, f.btVarX, f.btKZ, f.btPlus, f.bt2, f.btKom, f.bt5}
                       Klick(b)
                   Next
                   Assert.Equal("SIN((X))+2,5", f.txtF.Text)
                   Klick(f.btC)
                   Assert.Equal("", f.txtF.Text)
                   ' With rbB checked, the double-digit keys and ± act on txtPB instead of txtF:
                   ' 3, comma and 5 give 3,5, and ± makes it -3,5.
                   f.rbB.Checked = True
                   f.txtPB.Text = ""
                   Klick(f.bt33) : Klick(f.btKomKom) : Klick(f.bt55)
                   Klick(f.btPM)
                   Assert.Equal("-3,5", f.txtPB.Text)
                   Klick(f.btCB)
                   Assert.Equal("", f.txtPB.Text)
                   f.rbA.Checked = True
                   f.txtPA.Text = "90"
                   ' 90° is π/2, and 1 rad is 180/π degrees.
                   Klick(f.btG2R)
                   Assert.Equal("1,5707963267949", f.txtPA.Text)
                   f.txtPA.Text = "1"
                   Klick(f.btR2G)
                   Assert.Equal("57,2957795130823", f.txtPA.Text)
                   ' A lone minus from ± on an empty field is left as it is.
                   f.txtPA.Text = ""
                   Klick(f.btPM) : Klick(f.btR2G) : Klick(f.btG2R)
                   Assert.Equal("-", f.txtPA.Text)
                   ' A lone comma is no number, and ± leaves it.
                   f.txtPA.Text = ","
                   Klick(f.btPM)
                   Assert.Equal(",", f.txtPA.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' DoppelklickUndC works on field 4 with its option obF4. Field 1 must stay empty, and obF1 is
    ''' checked again at the end.
    ''' </summary>
    <Fact>
    Public Sub DoubleClickMovesFormulasAndCClearsAField()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   DoppelklickUndC(f.txtF, f.obF4, f.txtFKT4, f.btCF4, "COS((X))")
                   Assert.Equal("", f.txtFKT1.Text)
                   f.obF1.Checked = True
               End Sub)
    End Sub

    <Fact>
    Public Sub StoredFunctionsLiveInFunctionsTxt()
        Ui.Run(Sub()
                   Dim Datei = ImProgrammordner("Functions.txt")
                   Dim f = OhneDatei("Functions.txt", modMain.arrFKT, AddressOf Oeffne)
                   Assert.Equal({"oberer Halbkreis mit R=A|SQR((A)*(A)-((X)*(X)))"}, File.ReadAllLines(Datei))
                   Assert.Equal({"1|oberer Halbkreis mit R=A"}, f.cbFunktionen.Items.Cast(Of String)())
                   f.txtF.Text = "(X)^2"
                   ' Cancel on the name prompt stores nothing.
                   Dialog(Sub() Klick(f.btFKTStore), AddressOf Abbrechen)
                   Assert.Equal(1, File.ReadAllLines(Datei).Length)
                   Dim t = Dialog(Sub() Klick(f.btFKTStore), Eingabe("Parabel"))
                   Assert.Contains("Bitte geben Sie einen Namen", t)
                   Assert.Equal("Parabel|(X)^2", File.ReadAllLines(Datei)(1))
                   Assert.Equal("2|Parabel", f.cbFunktionen.Items(1))
                   f.txtF.Text = ""
                   f.cbFunktionen.SelectedIndex = 1
                   Assert.Equal("(X)^2", f.txtF.Text)
                   ' Cancel keeps it; OK deletes it, and the prompt names the function.
                   t = Dialog(Sub() Klick(f.btCFKTStore), AddressOf Abbrechen)
                   Assert.Equal(2, File.ReadAllLines(Datei).Length)
                   ' OK removes exactly that line and its list entry, which leaves the file as it
                   ' started.
                   t = Dialog(Sub() Klick(f.btCFKTStore), AddressOf Ok)
                   Assert.Contains("Wollen Sie wirklich die Funktion (X)^2 löschen?", t)
                   Assert.Equal({"oberer Halbkreis mit R=A|SQR((A)*(A)-((X)*(X)))"}, File.ReadAllLines(Datei))
                   Assert.Equal(1, f.cbFunktionen.Items.Count)
                   SpeichernScheitert("Functions.txt", modMain.arrFKT, f.btFKTStore)
               End Sub)
    End Sub

    ''' <summary>
    ''' Passes both help buttons, with frmHelpFunktionen and the name Funktionen.pdf, to
    ''' HilfeOeffnet.
    ''' </summary>
    <Fact>
    Public Sub HelpAndQuestionMarkOpenTheHelpWindow()
        Ui.Run(Sub()
                   Dim f = Oeffne()
                   HilfeOeffnet(Function() Forms.frmHelpFunktionen, "Funktionen.pdf", f.btHelp, f.btHilfe)
               End Sub)
    End Sub

End Class
