' Evaluates formulas typed by the user through a VBScript ScriptControl: one handler evaluates the
' formula in txtF once, another integrates the formula in txtFKT1 between two bounds with
' Simpson's rule, and two more draw those bounds as vertical lines on lblBG. Both calculations
' take the same path: refuse a used parameter token (A), (B), (C), (D), (F) or (G) whose text box
' is empty, insert multiplication signs, turn commas into points, substitute constants and
' parameter values into the text, then hand the string to Eval. The parameter boxes txtPA to txtPG
' are shared by both and are rewritten in place with points. Once the drawing routines have
' created their Graphics and Pen, they release them through GrafikFreigeben on each exit.
Partial Public Class frmIntegral
    Inherits System.Windows.Forms.Form

    Private Sub btGleich_Click(sender As Object, e As EventArgs) Handles btGleich.Click

        ' Any runtime error, including a failed Eval of a malformed expression, jumps to Ende.
        On Error GoTo Ende

        Dim sIN, sCheck As String
        Dim sControl As New MSScriptControl.ScriptControl
        Dim sResult As String
        ' Eval reads the finished text as VBScript, so after substitution the formula must be a
        ' valid VBScript expression.
        sControl.Language = "VBScript"

        ' Upper-casing lets the token checks and substitutions below match however the user typed
        ' them, e.g. (pi) becomes (PI).
        sIN = UCase(txtF.Text)

        ' A token only counts in its bracketed form: (A)+1 triggers this check, a bare A does not.
        ' No parameter uses the letter E, because (E) is substituted by Euler's number.
        If InStr(1, sIN, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, sIN, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, sIN, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, sIN, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, sIN, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, sIN, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' VBScript takes only a point as decimal separator, so 2,5 becomes 2.5 before both the
        ' check and the evaluation.
        sIN = Replace(sIN, ",", ".")
        sCheck = sIN

        'Formel auf Fehler überprüfen
        sResult = Formeltest(sCheck, Muster)
        ' Formeltest returns the literal OK on success. Any other string is shown as the error
        ' text, and evaluation stops.
        If sResult <> "OK" Then
            lblErgebnis.Text = sResult
            txtF.Focus()
            Exit Sub
        End If

        'Multiplikationszeichen einfügen
        sIN = MultiplikationszeichenEinfuegen(sIN)

        ' wenn Konstanten gesetzt dürfen nur Punkt als Trennzeichen angeben
        txtPA.Text = Replace(txtPA.Text, ",", ".")
        txtPB.Text = Replace(txtPB.Text, ",", ".")
        txtPC.Text = Replace(txtPC.Text, ",", ".")
        txtPD.Text = Replace(txtPD.Text, ",", ".")
        txtPF.Text = Replace(txtPF.Text, ",", ".")
        txtPG.Text = Replace(txtPG.Text, ",", ".")
        txtX.Text = Replace(txtX.Text, ",", ".")

        ' Each token keeps its brackets around the substituted value, so (X)^2 with x = -2 becomes
        ' (-2)^2. Constants are replaced first, and X last.
        sIN = Replace(sIN, "(PI)", "(3.14159265358979)")
        sIN = Replace(sIN, "(E)", "(2.71828182845905)")
        sIN = Replace(sIN, "(A)", "(" + txtPA.Text + ")")
        sIN = Replace(sIN, "(B)", "(" + txtPB.Text + ")")
        sIN = Replace(sIN, "(C)", "(" + txtPC.Text + ")")
        sIN = Replace(sIN, "(D)", "(" + txtPD.Text + ")")
        sIN = Replace(sIN, "(F)", "(" + txtPF.Text + ")")
        sIN = Replace(sIN, "(G)", "(" + txtPG.Text + ")")
        sIN = Replace(sIN, "(X)", "(" + txtX.Text + ")")
        ' The empty check comes after all substitutions. An empty formula ends here with a message
        ' and never reaches Eval.
        If sIN = "" Then
            lblErgebnis.Text = "Eingabefeld ist leer"
            Exit Sub
        End If

        ' The Eval result is shown as text, and focus goes back to the formula box for the next
        ' entry.
        lblErgebnis.Text = sControl.Eval(sIN)
        txtF.Focus()
        Exit Sub

        '//////////////////////////////////////////
        ' Errorhandling
        '//////////////////////////////////////////
Ende:
        ' Error 429 is reported as a registration problem of msscript.ocx, not as a formula error.
        If Err.Number = 429 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
        Else
            ' Any error other than 429, such as a syntax error or a division by zero inside Eval,
            ' only shows ERROR.
            lblErgebnis.Text = "ERROR"
            txtF.Focus()
        End If

    End Sub

    '###############################################################################

    Private Sub cbSteps_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbSteps.KeyPress

        Dim Strich As String
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        ' Backspace (code 8) passes untouched so the user can still delete.
        If KeyAscii = 8 Then Exit Sub

        Strich = Chr(KeyAscii)
        ' Only the digits 0 to 9 are kept and any other character is replaced by Chr(0), so
        ' cbSteps holds plain integer text for CInt in IntegralBerechnen.
        Select Case Strich
            Case "0"
            Case "1"
            Case "2"
            Case "3"
            Case "4"
            Case "5"
            Case "6"
            Case "7"
            Case "8"
            Case "9"
            Case "0"
            Case Else
                KeyAscii = 0
        End Select
        e.KeyChar = Chr(KeyAscii)

    End Sub

    '###############################################################################

    Private Sub IntegralBerechnen()

        ' Nothing is computed while bolLoad is set.
        If bolLoad Then
            Exit Sub
        End If

        ' With Resume Next, errors do not jump here. Err is read after each Eval, and any error
        ' number other than 5 is sent to Ende by an explicit GoTo.
        On Error Resume Next

        Dim ua, uin, xs As String
        Dim ober, unter, Abstand As Double
        Dim schritte As Integer
        Dim test As Integer
        Dim Gerade As Integer
        Dim Summe, y0, y1, y2, y3, Ergebnis As Double
        Dim Schwingunga As Integer
        Dim i As Integer
        Dim Dimens As Integer

        Dim sControl As New MSScriptControl.ScriptControl

        ' Gerade stays 1 until the first interior point has been evaluated. Ende uses it to tell
        ' an early error (message box) from a later one (ERROR label).
        Gerade = 1

        sControl.Language = "VBScript"

        ua = UCase(txtFKT1.Text)

        ' Konstanten prüfen
        If InStr(1, ua, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, ua, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, ua, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, ua, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, ua, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, ua, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," + vbCrLf + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Integrationsgrenzen prüfen
        If txtX0.Text = "" Then
            MsgBox("Untere Grenze des Integrals fehlt.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        If txtX1.Text = "" Then
            MsgBox("Obere Grenze des Integrals fehlt.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' An empty formula does nothing and shows no message.
        If ua <> "" Then
            ua = MultiplikationszeichenEinfuegen(ua)
            ' The box is overwritten with the expanded formula, so the user sees what was
            ' inserted.
            txtFKT1.Text = ua

            ' wenn Konstanten gesetzt dürfen nur Punkt als Trennzeichen angeben
            txtPA.Text = Replace(txtPA.Text, ",", ".")
            txtPB.Text = Replace(txtPB.Text, ",", ".")
            txtPC.Text = Replace(txtPC.Text, ",", ".")
            txtPD.Text = Replace(txtPD.Text, ",", ".")
            txtPF.Text = Replace(txtPF.Text, ",", ".")
            txtPG.Text = Replace(txtPG.Text, ",", ".")

            ua = Replace(ua, "(PI)", "(3.14159265358979)")
            ua = Replace(ua, "(E)", "(2.71828182845905)")
            ua = Replace(ua, "(A)", "(" + txtPA.Text + ")")
            ua = Replace(ua, "(B)", "(" + txtPB.Text + ")")
            ua = Replace(ua, "(C)", "(" + txtPC.Text + ")")
            ua = Replace(ua, "(D)", "(" + txtPD.Text + ")")
            ua = Replace(ua, "(F)", "(" + txtPF.Text + ")")
            ua = Replace(ua, "(G)", "(" + txtPG.Text + ")")
            ua = Replace(ua, ",", ".")

            ' Grenzen und Schrittweite einlesen 

            ober = CDbl(Replace(txtX1.Text, ".", ","))
            unter = CDbl(Replace(txtX0.Text, ".", ","))

            schritte = CInt(cbSteps.Text)

            ' Simpson's rule needs an even number of intervals. An odd count is lowered by one and
            ' written back to cbSteps, e.g. 7 becomes 6.
            test = schritte Mod 2

            If test = 0 Then
                schritte = schritte
            Else
                schritte = schritte - 1
                cbSteps.Text = schritte
            End If

            ' Counts below 2, such as an entered 1 that was lowered to 0, leave no pair of
            ' intervals and give the error text.
            If schritte < 2 Then
                lblErgebnis.Text = " ### ERROR ###"
                Exit Sub
            End If

            ' Abstand berechnen

            Abstand = (ober - unter) / schritte

            'Simpsonformel
            Dimens = schritte + 1
            xs = CStr(unter)
            xs = Replace(xs, ",", ".")
            uin = Replace(ua, "(X)", "(" + xs + ")")

            y0 = sControl.Eval(uin)
            ' Error 5 ends the routine with no message and no result. Any other error goes to
            ' Ende.
            If Err.Number = 5 Then
                Exit Sub
            Else
                If Err.Number > 0 Then
                    GoTo Ende
                End If
            End If

            ' Absolutbetrag berechnen
            If cbAbsolut.Checked Then
                y0 = Math.Abs(y0)
            End If

            xs = CStr(ober)
            xs = Replace(xs, ",", ".")
            uin = Replace(ua, "(X)", "(" + xs + ")")

            y1 = sControl.Eval(uin)
            If Err.Number = 5 Then
                Exit Sub
            Else
                If Err.Number > 0 Then
                    GoTo Ende
                End If
            End If

            ' Absolutbetrag berechnen
            If cbAbsolut.Checked Then
                y1 = Math.Abs(y1)
            End If

            For i = 1 To Dimens - 2

                ' Odd interior nodes get weight 4 and even ones weight 2.
                Schwingunga = i Mod 2

                If Schwingunga <> 0 Then
                    xs = CStr(unter + (i * Abstand))
                    xs = Replace(xs, ",", ".")
                    uin = Replace(ua, "(X)", "(" + xs + ")")

                    y2 = sControl.Eval(uin)
                    If Err.Number = 5 Then
                        Exit Sub
                    Else
                        If Err.Number > 0 Then
                            GoTo Ende
                        End If
                    End If

                    ' Absolutbetrag berechnen
                    If cbAbsolut.Checked Then
                        y2 = Math.Abs(y2)
                    End If

                    Summe = Summe + (4 * y2)
                Else
                    xs = CStr(unter + (i * Abstand))
                    xs = Replace(xs, ",", ".")
                    uin = Replace(ua, "(X)", "(" + xs + ")")

                    y3 = sControl.Eval(uin)
                    If Err.Number = 5 Then
                        Exit Sub
                    Else
                        If Err.Number > 0 Then
                            GoTo Ende
                        End If
                    End If

                    ' Absolutbetrag berechnen
                    If cbAbsolut.Checked Then
                        y3 = Math.Abs(y3)
                    End If

                    Summe = Summe + (2 * y3)
                End If

                Gerade = 0
                ' Err is cleared after each node, so the check after the next Eval sees only that
                ' Eval's outcome.
                Err.Number = 0

            Next i

            ' Simpson sum h/3·(f0 + 4f1 + 2f2 + … + fn). For x^2 on 0..2 with 4 steps, h is 0.5: 0
            ' + 4·0.25 + 2·1 + 4·2.25 + 4 = 16, times 0.5/3 gives 2.6667, exactly 8/3. Reversed
            ' bounds make h and the result negative.
            Ergebnis = (Abstand / 3) * (y0 + Summe + y1)

            txtErgebnisIntegral.Text = Ergebnis

        End If
        Exit Sub

Ende:

        ' An error while Gerade is still 1 gets a message box with its number. Later errors only
        ' set the label.
        If Gerade = 1 Then
            MsgBox("Fehler in der Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            Gerade = 0
            Err.Number = 0
        Else
            lblErgebnis.Text = " ### ERROR ###"
        End If

    End Sub

    '####################################################################

    Private Sub UntereIntegrationsgrenze_Zeichnen()

        On Error GoTo Ende

        ' Without a lower bound there is nothing to draw and nothing has been created yet.
        If txtX0.Text = "" Then
            Exit Sub
        End If

        Dim g As Graphics = lblBG.CreateGraphics
        Dim pen As Pen = New Pen(Color.Black)
        ' The line width comes from txtStrich and the colour from the BackColor of lblFX0. A
        ' non-numeric width sends control to Ende.
        pen.Width = CInt(txtStrich.Text)
        pen.Color = lblFX0.BackColor

        Dim xdiff As Double
        Dim unter As Double

        unter = CDbl(Replace(txtX0.Text, ".", ","))
        ' A bound outside the visible range txtIX1..txtIX2 is not drawn.
        If unter < CDbl(txtIX1.Text) Or unter > CDbl(txtIX2.Text) Then
            GrafikFreigeben(g, pen)
            Exit Sub
        End If

        ' Vergleich:
        ' (unter * X0max) / (txtIx2 - txtIx1) = unter
        xdiff = (unter - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * X0max

        ' Linear map from the visible x range to columns 0..X0max: with a range of -5..5, a bound
        ' of 2.5 lies at 75 %, i.e. column 0.75·X0max. The line runs from row 0 to row X0max.
        g.DrawLine(pen, CInt(xdiff), 0, CInt(xdiff), X0max)

        GrafikFreigeben(g, pen)
        Exit Sub
Ende:
        ' Release comes first on the error path as well, since the error may occur after g and pen
        ' exist.
        GrafikFreigeben(g, pen)
        MsgBox("Fehler bei der unteren Integrationsgrenze")

    End Sub

    '####################################################################

    Private Sub ObereIntegrationsgrenze_Zeichnen()

        On Error GoTo Ende

        If txtX1.Text = "" Then
            Exit Sub
        End If

        Dim g As Graphics = lblBG.CreateGraphics
        Dim pen As Pen = New Pen(Color.Black)
        pen.Width = CInt(txtStrich.Text)
        ' The line is drawn in the BackColor of lblFX1.
        pen.Color = lblFX1.BackColor

        Dim xdiff As Double
        Dim unter As Double

        ' Here unter holds the upper bound from txtX1, and the mapping matches the lower-bound
        ' routine.
        unter = CDbl(Replace(txtX1.Text, ".", ","))
        If unter < CDbl(txtIX1.Text) Or unter > CDbl(txtIX2.Text) Then
            GrafikFreigeben(g, pen)
            Exit Sub
        End If

        ' Vergleich:
        ' (unter * X0max) / (txtIx2 - txtIx1) = unter
        xdiff = (unter - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * X0max

        g.DrawLine(pen, CInt(xdiff), 0, CInt(xdiff), X0max)

        GrafikFreigeben(g, pen)
        Exit Sub
Ende:
        GrafikFreigeben(g, pen)
        MsgBox("Fehler bei der oberen Integrationsgrenze")

    End Sub

    ''' <summary>
    ''' Each argument is checked for Nothing because an error path may call this before
    ''' CreateGraphics or New Pen has run.
    ''' </summary>
    Private Sub GrafikFreigeben(g As Graphics, pen As Pen)
        If pen IsNot Nothing Then pen.Dispose()
        If g IsNot Nothing Then g.Dispose()
    End Sub

End Class
