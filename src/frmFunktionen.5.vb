' Turns formulas typed into the form into numbers and into curves drawn on the lblBG label, and
' lets a right click zoom into the plot. Formulas are uppercased and checked by Formeltest against
' Muster. They are then passed through MultiplikationszeichenEinfuegen and have their (PI), (E),
' parameter and (X) placeholders replaced by numbers in parentheses before a VBScript
' ScriptControl evaluates them. The visible x and y ranges are kept as text in txtIX1, txtIX2,
' txtIY1 and txtIY2 and are read by both the click handler and the plotting code. The zoom branch
' therefore rewrites those boxes and then calls btAlleZ_Click to redraw every nonempty function
' box. bolZoom is set to 1 while a zoom runs and back to 0 on each way out of the zoom branch.
Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form

    Private Sub lblBG_MouseDown(sender As Object, e As MouseEventArgs) Handles lblBG.MouseDown

        On Error GoTo lblBG_MouseDown_Error

        Dim x As Double = e.X
        Dim y As Double = e.Y
        Dim aA, bB, cC, dD As Double
        Dim ix1, ix2, iy1, iy2 As Double

        ix1 = CDbl(txtIX1.Text)
        ix2 = CDbl(txtIX2.Text)
        iy1 = CDbl(txtIY1.Text)
        iy2 = CDbl(txtIY2.Text)
        aA = ix2 - ix1
        bB = iy2 - iy1

        cC = ((aA / 2) + ix1)
        dD = ((bB / 2) + iy1)

        ' Pixel to world: x runs from ix1 at the left edge to ix2 at X0max, and y is flipped so
        ' that row 0 is iy2. For example, with ix1 = -10, ix2 = 10 and X0max = 500, a click at x =
        ' 125 gives 20*125/500 - 10 = -5.
        Dim tx As Double = Math.Round((aA * x / X0max) + ix1, 8)
        Dim ty As Double = Math.Round(iy2 - (bB * y / X0max), 8)

        Dim z As Integer
        ' The number of digits shown grows with the zoom factor: z is log10 of lblZoom plus one,
        ' stored in an Integer, so a zoom of 100 shows 3 decimals.
        z = Math.Log(CDbl(lblZoom.Text)) / Math.Log(10) + 1
        lblPo.Text = "Po1( " & Math.Round(tx, z) & " ; " & Math.Round(ty, z) & " )"

        'Zoom
        If e.Button = Windows.Forms.MouseButtons.Right Then

            bolZoom = 1

            Dim xIntervall As Double
            Dim yIntervall As Double

            x = e.X
            y = e.Y

            ' The range widths are read again from the boxes, and tx and ty are recomputed without
            ' the 8-digit rounding used for the display above.
            aA = CDbl(txtIX2.Text) - CDbl(txtIX1.Text)
            bB = CDbl(txtIY2.Text) - CDbl(txtIY1.Text)

            cC = ((aA / 2) + ix1)
            dD = ((bB / 2) + iy1)

            tx = (aA * x / X0max) + ix1
            ty = iy2 - (bB * y / X0max)

            xIntervall = CDbl(txtXA.Text)
            yIntervall = CDbl(txtYA.Text)

            ' Rounding precision for the zoom target comes from the current grid interval in
            ' txtXA: an interval of 1 gives z = 1 and 0.01 gives z = 3. An interval of 100 would
            ' give -1, so z is clamped to 0.
            z = 1 - (Math.Log(xIntervall) / Math.Log(10))
            If z < 0 Then z = 0
            lblPo.Text = "Po1( " & Math.Round(tx, z) & " ; " & Math.Round(ty, z) & " )"

            ' Zooming stops once either interval falls below 0.00001. Each zoom step divides the
            ' interval written back to txtXA by 100, so this bounds how deep the zoom can go.
            If xIntervall < 0.00001 Or yIntervall < 0.00001 Then
                'Abbrechen
                MsgBox("Vorgang abgebrochen!" & vbNewLine & "Eine weitere Vergrößerung macht keinen Sinn.", MsgBoxStyle.Information)
                bolZoom = 0
                Exit Sub
            End If

            ' Snaps the click point to z decimals so that the new range ends are round numbers.
            If z <> 0 Then
                tx = Math.Round(tx, z)
                ty = Math.Round(ty, z)
            Else
                tx = Math.Round(tx, 0)
                ty = Math.Round(ty, 0)
            End If

            ' The new half width is a tenth of the old grid interval, and the grid interval
            ' written to txtXA is a further tenth. Example: txtXA = 1 and a click at tx = 2.3 give
            ' the range 2.2 to 2.4 and a new txtXA of 0.01.
            xIntervall = (xIntervall / 10)
            yIntervall = (yIntervall / 10)

            ' Either branch yields the range from tx minus the half width to tx plus it; comparing
            ' with cC only decides which end is computed first.
            If tx > cC Then
                ix2 = tx + xIntervall
                ix1 = ix2 - (2 * xIntervall)
                txtXA.Text = CStr(xIntervall / 10)
                txtIX1.Text = CStr(ix1)
                txtIX2.Text = CStr(ix2)
            Else
                ix1 = tx - xIntervall
                ix2 = ix1 + (2 * xIntervall)
                txtXA.Text = CStr(xIntervall / 10)
                txtIX1.Text = CStr(ix1)
                txtIX2.Text = CStr(ix2)
            End If


            ' The y range is centred the same way on ty, using yIntervall and dD.
            If ty > dD Then
                iy2 = ty + yIntervall
                iy1 = iy2 - (2 * yIntervall)
                txtYA.Text = CStr(yIntervall / 10)
                txtIY1.Text = CStr(iy1)
                txtIY2.Text = CStr(iy2)
            Else
                iy1 = ty - yIntervall
                iy2 = iy1 + (2 * yIntervall)
                txtYA.Text = CStr(yIntervall / 10)
                txtIY1.Text = CStr(iy1)
                txtIY2.Text = CStr(iy2)
            End If

            ' bolZoom is reset before redrawing. btHilfslinien_Click is run twice in a row, then
            ' every function is replotted into the new range.
            bolZoom = 0
            btHilfslinien_Click(sender, e)
            btHilfslinien_Click(sender, e)

            btAlleZ_Click(sender, e)
            ' The zoom factor shown is the reciprocal of the new grid interval, so 0.01 gives 100;
            ' the next click uses this value for its display digits.
            lblZoom.Text = Format(1 / CDbl(txtXA.Text), "#,##0")
        End If

        Exit Sub

' Any error, such as non-numeric text in an axis box, ends the handler without a message and
' lets the range fields redraw again.
lblBG_MouseDown_Error:
        bolZoom = 0

    End Sub

    ''' <summary>
    ''' Evaluates the single expression in txtF once, with (X) taken from txtX, and shows the result
    ''' in lblErgebnis.
    ''' </summary>
    Private Sub btGleich_Click(sender As Object, e As EventArgs) Handles btGleich.Click

        On Error GoTo btGleich_Click_Error

        Dim strF1 As String
        Dim strFO1 As String

        Dim scBerechnung As New MSScriptControl.ScriptControl
        scBerechnung.Language = "VBScript"

        Dim strAKTU As String

        strF1 = UCase(txtF.Text)

        ' Placeholders are recognised only in parenthesised form such as (A), and a used parameter
        ' with an empty box stops the evaluation. E is not among the parameter letters because (E)
        ' is replaced by Euler's number.
        If InStr(1, strF1, "(A)") > 0 And (txtPA.Text) = "" Then
            MsgBox("Parameter A ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, strF1, "(B)") > 0 And (txtPB.Text) = "" Then
            MsgBox("Parameter B ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, strF1, "(C)") > 0 And (txtPC.Text) = "" Then
            MsgBox("Parameter C ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, strF1, "(D)") > 0 And (txtPD.Text) = "" Then
            MsgBox("Parameter D ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, strF1, "(F)") > 0 And (txtPF.Text) = "" Then
            MsgBox("Parameter F ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, strF1, "(G)") > 0 And (txtPG.Text) = "" Then
            MsgBox("Parameter G ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Commas become dots before validation, so decimal commas typed by the user reach VBScript
        ' as decimal points.
        strF1 = Replace(strF1, ",", ".")
        strFO1 = strF1

        Dim z As String
        z = Formeltest(strFO1, Muster)
        If z <> "OK" Then
            lblErgebnis.Text = z
            txtF.Focus()
            Exit Sub
        End If

        strF1 = MultiplikationszeichenEinfuegen(strF1)

        ' The parameter and x boxes are rewritten in place with dots, so the user sees the
        ' converted text afterwards. Their contents are substituted as text, not parsed as
        ' numbers.
        txtPA.Text = Replace(txtPA.Text, ",", ".")
        txtPB.Text = Replace(txtPB.Text, ",", ".")
        txtPC.Text = Replace(txtPC.Text, ",", ".")
        txtPD.Text = Replace(txtPD.Text, ",", ".")
        txtPF.Text = Replace(txtPF.Text, ",", ".")
        txtPG.Text = Replace(txtPG.Text, ",", ".")
        txtX.Text = Replace(txtX.Text, ",", ".")

        ' Each placeholder is replaced by its value wrapped in parentheses, so a negative value
        ' such as -2 becomes (-2) and keeps its sign when multiplied or raised to a power.
        strF1 = Replace(strF1, "(PI)", "(3.14159265358979)")
        strF1 = Replace(strF1, "(E)", "(2.71828182845905)")
        strF1 = Replace(strF1, "(A)", "(" & txtPA.Text & ")")
        strF1 = Replace(strF1, "(B)", "(" & txtPB.Text & ")")
        strF1 = Replace(strF1, "(C)", "(" & txtPC.Text & ")")
        strF1 = Replace(strF1, "(D)", "(" & txtPD.Text & ")")
        strF1 = Replace(strF1, "(F)", "(" & txtPF.Text & ")")
        strF1 = Replace(strF1, "(G)", "(" & txtPG.Text & ")")
        strF1 = Replace(strF1, "(X)", "(" & txtX.Text & ")")

        strAKTU = strF1
        'Berechnen
        If strAKTU = "" Then
            lblErgebnis.Text = "Eingabefeld ist leer"
            Exit Sub
        End If
        ' ScriptControl.Eval runs the string as a VBScript expression, and its result is converted
        ' to text for the label.
        lblErgebnis.Text = scBerechnung.Eval(strAKTU)
        txtF.Focus()

        Exit Sub

btGleich_Click_Error:

        ' Error 429 is reported as a registration problem with msscript.ocx. Any other error,
        ' including a failing formula, shows ERROR.
        If Err.Number = 429 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbNewLine & Err.Number)
        Else
            lblErgebnis.Text = "ERROR"
            txtF.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Replots functions 1 to 6 in that order and skips empty boxes, so a later function draws over
    ''' an earlier one where curves cross.
    ''' </summary>
    Private Sub btAlleZ_Click(sender As Object, e As EventArgs) Handles btAlleZ.Click
        'Alle Funktionen zeichnen
        If txtFKT1.Text <> "" Then btF1_Click(sender, e)
        If txtFKT2.Text <> "" Then btF2_Click(sender, e)
        If txtFKT3.Text <> "" Then btF3_Click(sender, e)
        If txtFKT4.Text <> "" Then btF4_Click(sender, e)
        If txtFKT5.Text <> "" Then btF5_Click(sender, e)
        If txtFKT6.Text <> "" Then btF6_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Plots function 1 as a chain of straight segments across the current x range, in the colour
    ''' of lblF1 and with the line width from txtStrich. On Error Resume Next lets a failing
    ''' statement fall through to the next line, so errors are detected by testing Err.Number inside
    ''' the loop.
    ''' </summary>
    Private Sub btF1_Click(sender As Object, e As EventArgs) Handles btF1.Click

        On Error Resume Next

        Dim ix1, ix2, iy1, iy2 As Double
        Dim stepXF, fNX, fNY As Double
        Dim strF1, strFO1, strFV1, strFV2, strU1, strU2 As String
        Dim ifError As Integer

        Dim scBerechnung As New MSScriptControl.ScriptControl
        Dim strAKTU As String

        strF1 = UCase(txtFKT1.Text)
        scBerechnung.Language = "VBScript"

        If InStr(1, strF1, "(A)") > 0 And (txtPA.Text) = "" Then
            MsgBox("Parameter A ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, strF1, "(B)") > 0 And (txtPB.Text) = "" Then
            MsgBox("Parameter B ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, strF1, "(C)") > 0 And (txtPC.Text) = "" Then
            MsgBox("Parameter C ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, strF1, "(D)") > 0 And (txtPD.Text) = "" Then
            MsgBox("Parameter D ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, strF1, "(F)") > 0 And (txtPF.Text) = "" Then
            MsgBox("Parameter F ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, strF1, "(G)") > 0 And (txtPG.Text) = "" Then
            MsgBox("Parameter G ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' An empty formula only hides the wait label; the parameter checks above pass for it
        ' because no placeholder is found.
        If strF1 = "" Then
            lblWarten.Visible = False
            Exit Sub
        End If

        strF1 = Replace(strF1, ",", ".")
        strFO1 = strF1

        Dim z As String
        z = Formeltest(strFO1, Muster)
        If z <> "OK" Then
            lblErgebnis.Text = z
            txtFKT1.Focus()
            Exit Sub
        End If

        ' The processed formula is written back to txtFKT1, so the box shows what
        ' MultiplikationszeichenEinfuegen returned.
        strF1 = MultiplikationszeichenEinfuegen(strF1)
        txtFKT1.Text = strF1

        strF1 = Replace(strF1, ",", ".")
        ' (X) is left in place here and is substituted for each sample inside the loop.
        strF1 = Replace(strF1, "(PI)", "(3.14159265358979)")
        strF1 = Replace(strF1, "(E)", "(2.71828182845905)")
        strF1 = Replace(strF1, "(A)", "(" & txtPA.Text & ")")
        strF1 = Replace(strF1, "(B)", "(" & txtPB.Text & ")")
        strF1 = Replace(strF1, "(C)", "(" & txtPC.Text & ")")
        strF1 = Replace(strF1, "(D)", "(" & txtPD.Text & ")")
        strF1 = Replace(strF1, "(F)", "(" & txtPF.Text & ")")
        strF1 = Replace(strF1, "(G)", "(" & txtPG.Text & ")")
        strF1 = Replace(strF1, ",", ".")

        lblWarten.Visible = True

        Dim objGr As Graphics
        ' Drawing goes straight onto the label's surface through CreateGraphics and nothing is
        ' stored, so the curve comes back only when this handler is called again.
        objGr = lblBG.CreateGraphics()

        Dim myPen As Pen = New Pen(Drawing.Color.Black)
        myPen.Width = CInt(txtStrich.Text)
        myPen.Color = lblF1.BackColor

        Dim intAnzahlIntervalle As Integer
        intAnzahlIntervalle = CInt(txtIntervall.Text)

        ix1 = CDbl(txtIX1.Text)
        ix2 = CDbl(txtIX2.Text)
        iy1 = CDbl(txtIY1.Text)
        iy2 = CDbl(txtIY2.Text)

        ' The step width is the x range divided by the number of intervals; for example, -10 to 10
        ' with 200 intervals gives 0.1. The range boxes are subtracted as strings and converted
        ' implicitly.
        stepXF = CDbl((txtIX2.Text - txtIX1.Text) / intAnzahlIntervalle)

        ' A zero step would keep the For loop below from ever advancing, so the routine releases
        ' the pen and graphics and returns.
        If stepXF = 0 Then
            myPen.Dispose()
            objGr.Dispose()
            lblWarten.Visible = False
            Exit Sub
        End If

        For fNX = ix1 To ix2 Step stepXF

            ' CStr follows the current culture and may produce a decimal comma, which the VBScript
            ' expression would not read as a decimal point, so it is replaced by a dot. strU2 is
            ' the next sample, one step to the right.
            strU1 = Replace(CStr(fNX), ",", ".")
            strU2 = Replace(CStr(fNX + (txtIX2.Text - txtIX1.Text) / intAnzahlIntervalle), ",", ".")

            ifError = 1
            strFV1 = Replace(strF1, "(X)", "(" & strU1 & ")")
            strFV2 = Replace(strF1, "(X)", "(" & strU2 & ")")

            ' Both ends of each segment are evaluated separately, so each interior x value is
            ' evaluated twice.
            fNY = scBerechnung.Eval(strFV1)
            Dim fNY2 As Double = scBerechnung.Eval(strFV2)

            ' Any error from Eval marks a point where the function cannot be evaluated, and that
            ' point is skipped without drawing.
            If Err.Number <> 0 Then
                'Error Funktionswert nicht definiert!
                Err.Number = 0
            Else
                ' A segment is drawn only when its left end lies strictly inside the y range and
                ' maps to a pixel row strictly between 0 and X0max. The right end is not tested
                ' and may lie outside the plot.
                If fNY < txtIY2.Text And fNY > txtIY1.Text Then
                    Dim xfZeichnen1, yfZeichnen1, xfZeichnen2, yfZeichnen2 As Double
                    ' World to pixel: x is scaled from the x range onto 0 to X0max, and y is
                    ' scaled by X0max over the y range and subtracted from Y0. With the range -10
                    ' to 10 and X0max = 500, fNX = 0 maps to column 250.
                    xfZeichnen1 = (0 + ((fNX - ix1) / (ix2 - ix1)) * X0max)
                    xfZeichnen2 = (0 + (((fNX + ((txtIX2.Text - txtIX1.Text) / intAnzahlIntervalle)) - txtIX1.Text) / (txtIX2.Text - txtIX1.Text)) * X0max)
                    yfZeichnen1 = (Y0 - (fNY * X0max / (txtIY2.Text - txtIY1.Text)))
                    yfZeichnen2 = (Y0 - (fNY2 * X0max / (txtIY2.Text - txtIY1.Text)))
                    If yfZeichnen1 > 0 And yfZeichnen1 < X0max Then

                        objGr.DrawLine(myPen, CInt(xfZeichnen1), CInt(yfZeichnen1), CInt(xfZeichnen2), CInt(yfZeichnen2))
                    End If
                End If
            End If
            ' Err is cleared after every sample, so one undefined point does not suppress the
            ' segments that follow it.
            ifError = 0
            Err.Number = 0
        Next

        ' The pen and graphics are released and the wait label is hidden after the last sample.
        myPen.Dispose()
        objGr.Dispose()
        lblWarten.Visible = False
        Exit Sub

Err_Routine:
        If Err.Number = 429 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbNewLine & Err.Number)
            lblWarten.Visible = False
        Else
            If ifError = 1 Then
                MsgBox("Fehler in der 1. Funktion" & vbNewLine & Err.Number & vbNewLine & Err.Description, MsgBoxStyle.Critical)
                ifError = 0
                Err.Number = 0
                lblWarten.Visible = False
            End If
        End If

    End Sub

End Class
