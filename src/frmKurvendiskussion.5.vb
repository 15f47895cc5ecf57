' Handles input, zooming and plotting for a function-plotting form. The range text boxes hold the
' visible x and y bounds. Clicks on the lblBG drawing surface map pixels back to coordinates, and
' the plot handlers map sampled function values forward to pixels on that same surface. Typed
' formulas are uppercased, given decimal points instead of commas, checked by Formeltest, passed
' through MultiplikationszeichenEinfuegen and then evaluated as VBScript by an
' MSScriptControl.ScriptControl. The flags bolReset and bolZoom are shared between handlers so
' that rewriting the range fields in a batch does not redraw after each field, and each range
' change ends with two calls to btHilfslinien_Click.
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

    Private Sub txtIY2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIY2.KeyPress
        ' Backspace (code 8) passes through untouched; every other key is replaced by the code
        ' modMain.InputZahlenUndKomma returns for it, given the text typed so far.
        Dim Tasten As Integer = Asc(e.KeyChar)
        If Tasten = 8 Then Exit Sub
        Tasten = modMain.InputZahlenUndKomma(Tasten, txtIY2.Text)
        e.KeyChar = Chr(Tasten)
    End Sub

    Private Sub txtIY2_TextChanged(sender As Object, e As EventArgs) Handles txtIY2.TextChanged
        ' bolReset and bolZoom are set while btReset_Click or a right-click zoom rewrite all four
        ' bounds, so no redraw happens on a half-updated range.
        If bolReset = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub

        ' Assigning the completed text raises this handler again with "0," (or "-0,"), and that
        ' nested call does the redraw, so the outer call just exits.
        If txtIY2.Text = "," Then txtIY2.Text = "0," : Exit Sub
        If txtIY2.Text = "-," Then txtIY2.Text = "-0," : Exit Sub
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    Private Sub btReset_Click(sender As Object, e As EventArgs) Handles btReset.Click
        ' The flag keeps txtIY2_TextChanged from redrawing while each field is set; the view is
        ' redrawn once afterwards and the first function replotted.
        bolReset = True
        txtIX1.Text = "-10"
        txtIX2.Text = "10"
        txtIY1.Text = "-10"
        txtIY2.Text = "10"
        txtXA.Text = "1"
        txtYA.Text = "1"
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        lblZoom.Text = "1"
        bolReset = False
        btF1_Click(sender, e)
    End Sub

    Private Sub btCFkt_Click(sender As Object, e As EventArgs) Handles btCFkt.Click
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        lblPo.Text = ""
    End Sub

    Private Sub lblBG_MouseDown(sender As Object, e As MouseEventArgs) Handles lblBG.MouseDown
        ' Any parse failure, for example an empty bound, ends the handler without a message and
        ' lets the range fields redraw again.
        On Error GoTo Fehler
        Dim XP, YP As Double
        Dim X1, X2, Y1, Y2 As Double
        Dim dX, dY As Double
        Dim XO, YO As Double
        Dim Dez As Integer
        Dim vx, vy As Double

        ' Maps the click pixel back to plot coordinates: with the range -10..10 and a surface
        ' width X0max of 400, XP = 100 gives vx = 20 * 100 / 400 - 10 = -5. y is counted down from
        ' Y2 because pixel rows grow downward.
        If e.Button = MouseButtons.Left Then

            XP = e.X
            YP = e.Y

            X1 = Double.Parse(txtIX1.Text)
            X2 = Double.Parse(txtIX2.Text)
            Y1 = Double.Parse(txtIY1.Text)
            Y2 = Double.Parse(txtIY2.Text)

            dX = X2 - X1
            dY = Y2 - Y1
            XO = X1 + (X2 - X1) / 2
            YO = Y1 + (Y2 - Y1) / 2

            vx = Math.Round(dX * XP / X0max + X1, 8)
            vy = Math.Round(Y2 - dY * YP / Y0max, 8)
            ' Decimals shown follow the zoom factor: log10(1) + 1 gives 1 decimal at zoom 1,
            ' log10(100) + 1 gives 3 at zoom 100. Assigning the Double to the Integer rounds it.
            Dez = Math.Log(Double.Parse(lblZoom.Text)) / Math.Log(10) + 1

            lblPo.Text = "Po1( " & Math.Round(vx, Dez) & " ; " & Math.Round(vy, Dez) & " )"
        End If

        If e.Button = MouseButtons.Right Then
            ' Setting bolZoom stops the four range writes below from each triggering a redraw in
            ' txtIY2_TextChanged.
            bolZoom = 1
            XP = e.X
            YP = e.Y

            X1 = Double.Parse(txtIX1.Text)
            X2 = Double.Parse(txtIX2.Text)
            Y1 = Double.Parse(txtIY1.Text)
            Y2 = Double.Parse(txtIY2.Text)

            dX = X2 - X1
            dY = Y2 - Y1
            XO = X1 + (X2 - X1) / 2
            YO = Y1 + (Y2 - Y1) / 2

            vx = dX * XP / X0max + X1
            vy = Y2 - dY * YP / Y0max

            Dim XA, YA As Double
            Dim vvX, vvY As Double
            Dim Intervall As Double
            XA = Double.Parse(txtXA.Text)
            YA = Double.Parse(txtYA.Text)
            ' Decimals come from the spacing XA: XA 1 gives 1, XA 0.1 gives 2, and XA 10 gives 0
            ' after the clamp below.
            Dez = 1 - Math.Log(XA) / Math.Log(10)
            If Dez < 0 Then Dez = 0
            lblPo.Text = "Po1( " & Math.Round(vx, Dez) & " ; " & Math.Round(vy, Dez) & " )"
            ' Zooming stops once a spacing falls below 0.00001; the coordinate label above has
            ' already been updated by then.
            If XA < 0.00001 Or YA < 0.00001 Then
                MsgBox("Vorgang abgebrochen!" & vbNewLine & "Eine weitere Vergrößerung macht keinen Sinn.", vbInformation + vbOKOnly)
                bolZoom = 0
                Exit Sub
            End If

            If Dez <> 0 Then
                vvX = Math.Round(vx, Dez)
                vvY = Math.Round(vy, Dez)
            Else
                vvX = Math.Round(vx, 0)
                vvY = Math.Round(vy, 0)
            End If

            Intervall = XA / 10

            ' Both branches set the x range to vvX - XA .. vvX + XA and divide the spacing by ten.
            ' Example: range -10..10, XA 1, click at x = 3.27 gives Dez 1, vvX 3.3, new range
            ' 2.3..4.3 and XA 0.1, a view ten times narrower.
            If vvX > vx Then
                X2 = vvX + XA
                X1 = X2 - 2 * XA
                txtXA.Text = XA / 10
                txtIX1.Text = X1
                txtIX2.Text = X2
            Else
                X1 = vvX - XA
                X2 = X1 + 2 * XA
                txtXA.Text = XA / 10
                txtIX1.Text = X1
                txtIX2.Text = X2
            End If

            ' The y range is built the same way around the rounded vvY, with half-width YA.
            If vvY > vy Then
                Y2 = vvY + YA
                Y1 = Y2 - 2 * YA
                txtYA.Text = YA / 10
                txtIY1.Text = Y1
                txtIY2.Text = Y2
            Else
                Y1 = vvY - YA
                Y2 = Y1 + 2 * YA
                txtYA.Text = YA / 10
                txtIY1.Text = Y1
                txtIY2.Text = Y2
            End If

            bolZoom = 0
            btHilfslinien_Click(sender, e)
            btHilfslinien_Click(sender, e)
            btF1_Click(sender, e)
            ' The zoom label is the reciprocal of the new spacing, so XA 0.1 shows 10 and the next
            ' zoom shows 100.
            lblZoom.Text = Format((1 / Double.Parse(txtXA.Text)), "#,##0")
        End If

        Exit Sub

Fehler:
        ' Clearing the flag here keeps later edits of the range fields able to redraw after a
        ' failed zoom.
        bolZoom = 0
    End Sub

    Private Sub btGleich_Click(sender As Object, e As EventArgs) Handles btGleich.Click
        On Error GoTo Fehler
        Dim sMaske As String
        Dim sFormel As String
        Dim msc = New MSScriptControl.ScriptControl
        Dim Rueckgabe As String

        msc.Language = "VBScript"
        ' Uppercasing lets the substitutions below match "(X)", "(PI)" and "(E)" in whatever case
        ' was typed; commas become points because VBScript reads only the point as a decimal
        ' separator.
        sMaske = UCase(txtF.Text)
        sMaske = Replace(sMaske, ",", ".")
        sFormel = sMaske

        ' Any result other than "OK" from Formeltest is shown as the message, and the formula is
        ' not evaluated.
        Rueckgabe = Formeltest(sFormel, Muster)
        If Rueckgabe <> "OK" Then
            lblErgebnis.Text = Rueckgabe
            txtF.Focus()
            Exit Sub
        End If

        sMaske = MultiplikationszeichenEinfuegen(sMaske)

        txtX.Text = Replace(txtX.Text, ",", ".")
        ' x is substituted only as "(X)", so it must be written in parentheses.
        sMaske = Replace(sMaske, "(X)", "(" & txtX.Text & ")")
        sMaske = Replace(sMaske, "(PI)", "(3.14159265358979)")
        sMaske = Replace(sMaske, "(E)", "(2.71828182845905)")

        If sMaske = "" Then
            lblErgebnis.Text = "Eingabefeld ist leer"
            Exit Sub
        End If
        ' Eval runs the expression as VBScript and its result is turned into text for the label;
        ' any evaluation error jumps to Fehler.
        lblErgebnis.Text = msc.Eval(sMaske)
        txtF.Focus()

        Exit Sub

Fehler:
        ' Error 429 here is taken to mean the script control could not be created.
        If Err.Number = 429 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbNewLine & Err.Number)
        Else
            lblErgebnis.Text = "ERROR"
            txtF.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Plots each function whose field is filled, the fifth slot taking txtHilfsgleichung; every
    ''' handler draws onto the same surface over what is already there.
    ''' </summary>
    Private Sub btAlleZ_Click(sender As Object, e As EventArgs) Handles btAlleZ.Click
        If txtFKT1.Text <> "" Then btF1_Click(sender, e)
        If txtFKT2.Text <> "" Then btF2_Click(sender, e)
        If txtFKT3.Text <> "" Then btF3_Click(sender, e)
        If txtFKT4.Text <> "" Then btF4_Click(sender, e)
        If txtHilfsgleichung.Text <> "" Then btF5_Click(sender, e)
    End Sub

    Private Sub btF1_Click(sender As Object, e As EventArgs) Handles btF1.Click
        ' With Resume Next a failing statement does not stop the handler; errors are read from
        ' Err.Number inside the loop, so an error left from the setup lines, such as a non-numeric
        ' line width in CInt, is still set at the first check.
        On Error Resume Next
        Dim sFormel1 As String
        Dim CX1, CX2, CY1, CY2 As Double
        Dim FY1, FY2 As Double
        Dim Cnt As Integer
        Dim Intervall As Integer

        Dim sMaske1, sFormel, sFormel2, sX1 As String
        Dim Rueckgabe As String
        Dim msc = New MSScriptControl.ScriptControl

        sMaske1 = UCase(txtFKT1.Text)
        msc.Language = "VBScript"

        If sMaske1 <> "" Then
            sMaske1 = Replace(sMaske1, ",", ".")
            sFormel = sMaske1

            Rueckgabe = Formeltest(sFormel, Muster)
            If Rueckgabe <> "OK" Then
                lblErgebnis.Text = Rueckgabe
                txtFKT1.Focus()
                Exit Sub
            End If

            sMaske1 = MultiplikationszeichenEinfuegen(sMaske1)
            ' The normalized formula is written back into the field, so the user sees the text
            ' that is evaluated.
            txtFKT1.Text = sMaske1

            sMaske1 = Replace(sMaske1, ",", ".")

            sMaske1 = Replace(sMaske1, "(PI)", "(3.14159265358979)")
            sMaske1 = Replace(sMaske1, "(E)", "(2.71828182845905)")

            sMaske1 = Replace(sMaske1, ",", ".")

            ' Drawing goes straight onto lblBG through CreateGraphics, so the lines are not kept
            ' when the label repaints.
            Dim gr As System.Drawing.Graphics = lblBG.CreateGraphics
            Dim stift As New System.Drawing.Pen(Color.Black)
            stift.Width = CInt(txtStrich.Text)
            stift.Color = lblF1.BackColor

            Dim z As Double

            ' txtIntervall gives the number of segments; the range strings are converted to Double
            ' implicitly in the arithmetic below.
            Intervall = txtIntervall.Text

            ' A zero-width x range would give a zero step, so nothing is drawn.
            If txtIX2.Text - txtIX1.Text = 0 Then
                gr.Dispose()
                stift.Dispose()
                Exit Sub
            End If

            ' Example: range -10..10 with Intervall 200 gives a step of 0.1 and samples at -10,
            ' -9.9, ... 10, each drawing a segment to the next sample.
            For z = txtIX1.Text To txtIX2.Text Step (txtIX2.Text - txtIX1.Text) / Intervall

                ' Converting the Double to text can produce a decimal comma under the current
                ' culture, so it is changed to a point before being put into the formula.
                sX1 = Replace(z, ",", ".")
                sFormel2 = Replace(z + (txtIX2.Text - txtIX1.Text) / Intervall, ",", ".")

                Cnt = 1

                sFormel = Replace(sMaske1, "(X)", "(" & sX1 & ")")
                sFormel1 = Replace(sMaske1, "(X)", "(" & sFormel2 & ")")

                FY1 = msc.Eval(sFormel)
                FY2 = msc.Eval(sFormel1)

                ' Err.Number keeps any error raised since it was last cleared at the end of the
                ' previous step; Cnt 1 marks that a jump to Fehler comes from inside the loop.
                If Err.Number <> 5 Then
                    If Err.Number > 0 Then GoTo Fehler
                    If FY1 < txtIY2.Text And FY1 > txtIY1.Text Then
                        ' x maps linearly onto 0..X0max; y is scaled by Y0max over the y span and
                        ' subtracted from Y0, so a value of 0 lands on row Y0 and larger values
                        ' move up.
                        CX1 = 0 + (z - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                        CX2 = 0 + (z + (txtIX2.Text - txtIX1.Text) / Intervall - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                        CY1 = Y0 - FY1 * Y0max / (txtIY2.Text - txtIY1.Text)
                        CY2 = Y0 - FY2 * Y0max / (txtIY2.Text - txtIY1.Text)

                        ' Only the first endpoint is checked against the surface height; the
                        ' second may lie outside, and GDI+ clips the line to the surface.
                        If CY1 > 0 And CY1 < Y0max Then
                            gr.DrawLine(stift, CSng(CX1), CSng(CY1), CSng(CX2), CSng(CY2))
                        End If
                    End If
                End If
                Cnt = 0
                ' Clearing Err here lets the next sample start without the previous error,
                ' including a skipped error 5.
                Err.Number = 0
            Next
            gr.Dispose()
            stift.Dispose()
        End If

        Exit Sub

Fehler:
        If Err.Number = 429 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbNewLine & Err.Number)
        Else
            ' Only the loop comes here, with Cnt 1, for an evaluation error other than 5.
            If Cnt = 1 Then
                MsgBox("Fehler in der 1. Funktion" & vbNewLine & Err.Number, vbOKOnly + vbCritical)
                Cnt = 0
                Err.Number = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same plotting steps as btF1_Click, applied to txtFKT2 with the lblF2 colour.
    ''' </summary>
    Private Sub btF2_Click(sender As Object, e As EventArgs) Handles btZ2.Click
        On Error Resume Next
        Dim sFormel1 As String
        Dim CX1, CX2, CY1, CY2 As Double
        Dim FY1, FY2 As Double
        Dim Cnt As Integer
        Dim Intervall As Integer

        Dim sMaske1, sFormel, sFormel2, sX1 As String
        Dim Rueckgabe As String
        Dim msc = New MSScriptControl.ScriptControl

        sMaske1 = UCase(txtFKT2.Text)
        msc.Language = "VBScript"

        If sMaske1 <> "" Then
            sMaske1 = Replace(sMaske1, ",", ".")
            sFormel = sMaske1

            Rueckgabe = Formeltest(sFormel, Muster)
            If Rueckgabe <> "OK" Then
                lblErgebnis.Text = Rueckgabe
                txtFKT2.Focus()
                Exit Sub
            End If

            sMaske1 = MultiplikationszeichenEinfuegen(sMaske1)
            txtFKT2.Text = sMaske1

            sMaske1 = Replace(sMaske1, ",", ".")

            sMaske1 = Replace(sMaske1, "(PI)", "(3.14159265358979)")
            sMaske1 = Replace(sMaske1, "(E)", "(2.71828182845905)")

            sMaske1 = Replace(sMaske1, ",", ".")

            Dim gr As System.Drawing.Graphics = lblBG.CreateGraphics
            Dim stift As New System.Drawing.Pen(Color.Black)
            stift.Width = CInt(txtStrich.Text)
            stift.Color = lblF2.BackColor

            Dim z As Double

            Intervall = txtIntervall.Text

            If txtIX2.Text - txtIX1.Text = 0 Then
                gr.Dispose()
                stift.Dispose()
                Exit Sub
            End If

            For z = txtIX1.Text To txtIX2.Text Step (txtIX2.Text - txtIX1.Text) / Intervall

                sX1 = Replace(z, ",", ".")
                sFormel2 = Replace(z + (txtIX2.Text - txtIX1.Text) / Intervall, ",", ".")

                Cnt = 1

                sFormel = Replace(sMaske1, "(X)", "(" & sX1 & ")")
                sFormel1 = Replace(sMaske1, "(X)", "(" & sFormel2 & ")")

                FY1 = msc.Eval(sFormel)
                FY2 = msc.Eval(sFormel1)

                ' Error 5 (invalid procedure call or argument) skips just this point. Any other
                ' error ends the plot through Fehler.
                If Err.Number <> 5 Then
                    If Err.Number > 0 Then GoTo Fehler
                    If FY1 < txtIY2.Text And FY1 > txtIY1.Text Then
                        CX1 = 0 + (z - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                        CX2 = 0 + (z + (txtIX2.Text - txtIX1.Text) / Intervall - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                        CY1 = Y0 - FY1 * Y0max / (txtIY2.Text - txtIY1.Text)
                        CY2 = Y0 - FY2 * Y0max / (txtIY2.Text - txtIY1.Text)

                        If CY1 > 0 And CY1 < Y0max Then
                            gr.DrawLine(stift, CSng(CX1), CSng(CY1), CSng(CX2), CSng(CY2))
                        End If
                    End If
                End If
                Cnt = 0
                Err.Number = 0
            Next
            gr.Dispose()
            stift.Dispose()
        End If

        Exit Sub

Fehler:
        ' Here error 91 triggers the registration message; other errors from the loop report a
        ' fault in the second function.
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbNewLine & Err.Number)
        Else
            If Cnt = 1 Then
                MsgBox("Fehler in der 2. Funktion" & vbNewLine & Err.Number, vbOKOnly + vbCritical)
                Cnt = 0
                Err.Number = 0
            End If
        End If
    End Sub
End Class
