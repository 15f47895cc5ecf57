' Plots the third parametric curve (x(t), y(t)) on the lblBG label by evaluating the two formula
' strings with a VBScript ScriptControl. The click handler first requires a value for every
' parameter placeholder the formulas use. It then substitutes parameter values and constants into
' the formula text. It steps t across a range derived from txtZ3p, evaluating both formulas at t
' and at the next step and drawing a line segment between the two mapped points. Evaluation errors
' are tracked through Err.Number under On Error Resume Next. The flags errZ4x and errZ4y record
' which formula part was being evaluated, so the err1 handler can name it.
Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form


    Private Sub btFKT3p_Click(sender As System.Object, e As System.EventArgs) Handles btFKT3p.Click
        ' Errors never throw here; each SC.Eval is followed by an Err.Number check, and Err.Number
        ' is cleared at the end of every loop pass.
        On Error Resume Next

        Dim z3x As Double, z3y As Double, z4x As Double, z4y As Double
        ' Left-edge pixel offsets for the two x coordinates; both are zero, so mapped x starts at
        ' the drawing's left edge.
        Const neaz5x As Double = 0
        Const neaz5y As Double = 0
        Dim psysx As Double, psysy As Double, psysx2 As Double, psysy2 As Double
        Dim errZ4x As Integer, errZ4y As Integer
        Dim fkt3y As String, fkt3x As String
        Dim nfkt3y As String, nfkt3x As String, npfkt3y As String, npfkt3x As String

        Dim SC As New MSScriptControl.ScriptControl

        Dim grN As Graphics
        Dim zeicheneinwert As Integer
        Dim grStift As Pen
        Dim z1t As Double, z2t As Double, z3t As Double, z4t As Double

        fkt3x = UCase(txtFkt3xp.Text)
        fkt3y = UCase(txtFkt3yp.Text)

        SC.Language = "VBScript"

        '**** Abfrage auf Definition der Parameter die benötigt werden

        If InStr(1, fkt3x, "(A)") > 0 And txtPAp.Text = "" Then
            MsgBox("Parameter A ist in Formel3-x gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf InStr(1, fkt3y, "(A)") > 0 And txtPAp.Text = "" Then
            MsgBox("Parameter A ist in Formel3-y gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf InStr(1, fkt3x, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel3-x gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf InStr(1, fkt3y, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel3-y gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf InStr(1, fkt3x, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel3-x gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf InStr(1, fkt3y, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel3-y gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf InStr(1, fkt3x, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel3-x gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf InStr(1, fkt3y, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel3-y gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf InStr(1, fkt3x, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist in Formel3-x gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf InStr(1, fkt3y, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist In Formel3-y gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf InStr(1, fkt3x, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel3-x gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf InStr(1, fkt3y, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel3-y gesetzt," & vbCrLf & _
                   "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        '***** FUNKTION VORBEREITEN

        If fkt3x <> "" And fkt3y <> "" Then

            ' Decimal commas become dots so the substituted numbers parse as VBScript literals.
            txtPAp.Text = Replace(txtPAp.Text, ",", ".")
            txtPBp.Text = Replace(txtPBp.Text, ",", ".")
            txtPCp.Text = Replace(txtPCp.Text, ",", ".")
            txtPDp.Text = Replace(txtPDp.Text, ",", ".")
            txtPFp.Text = Replace(txtPFp.Text, ",", ".")
            txtPGp.Text = Replace(txtPGp.Text, ",", ".")

            '##### Platzhalter (P#) Ersetzen durch Zahlen #####

            fkt3x = MultiplikationszeichenEinfuegen(fkt3x)

            ' Placeholders are matched only in their parenthesised form, e.g. "(A)", so a bare A
            ' inside a function name is left alone.
            fkt3x = Replace(fkt3x, "(A)", "(" & txtPAp.Text & ")")
            fkt3x = Replace(fkt3x, "(B)", "(" & txtPBp.Text & ")")
            fkt3x = Replace(fkt3x, "(C)", "(" & txtPCp.Text & ")")
            fkt3x = Replace(fkt3x, "(D)", "(" & txtPDp.Text & ")")
            fkt3x = Replace(fkt3x, "(F)", "(" & txtPFp.Text & ")")
            fkt3x = Replace(fkt3x, "(G)", "(" & txtPGp.Text & ")")
            fkt3x = Replace(fkt3x, "(PI)", "(3.14159265358979)")
            fkt3x = Replace(fkt3x, "(E)", "(2.71828182845905)")
            ' Any comma left in the formula becomes a dot as well, so a comma can never act as an
            ' argument separator in the evaluated text.
            fkt3x = Replace(fkt3x, ",", ".")

            '##########################################################

            fkt3y = MultiplikationszeichenEinfuegen(fkt3y)

            fkt3y = Replace(fkt3y, "(A)", "(" & txtPAp.Text & ")")
            fkt3y = Replace(fkt3y, "(B)", "(" & txtPBp.Text & ")")
            fkt3y = Replace(fkt3y, "(C)", "(" & txtPCp.Text & ")")
            fkt3y = Replace(fkt3y, "(D)", "(" & txtPDp.Text & ")")
            fkt3y = Replace(fkt3y, "(F)", "(" & txtPFp.Text & ")")
            fkt3y = Replace(fkt3y, "(G)", "(" & txtPGp.Text & ")")
            fkt3y = Replace(fkt3y, "(PI)", "(3.14159265358979)")
            fkt3y = Replace(fkt3y, "(E)", "(2.71828182845905)")
            fkt3y = Replace(fkt3y, ",", ".")

            lblWarten.Visible = True

            grN = lblBG.CreateGraphics()

            grStift = New Pen(Color.Black)

            ' Number of segments per half-period; it is also the divisor of the step width.
            zeicheneinwert = CInt(txtIntervall.Text)     '(nur Geraden zeichnen!)
            grStift.Width = CInt(txtStrich.Text)

            grStift.Color = lblF3p.BackColor

            '**** Frage ob negativ ****

            z3t = CDbl(txtZ3p.Text) * 2 * 3.14159265358979

            If cbF3.Checked = True Then
                ' Starts just above zero rather than at zero.
                z1t = 0.0000001
            Else
                z3t = z3t / 2
                z1t = z3t * (-1)
            End If

            ' A zero range would give a zero Step and an endless loop, so the method cleans up and
            ' leaves before the loop.
            If z3t = 0 Then
                grStift.Dispose()
                grN.Dispose()
                lblWarten.Visible = False
                Exit Sub
            End If

            For z2t = z1t To z3t Step z3t / zeicheneinwert

                ' Each pass builds two copies of each formula, one at t (npfkt3*) and one at t +
                ' step (nfkt3*). They give the segment's start and end points.
                npfkt3x = Replace(fkt3x, "(T)", "(" & z2t & ")")
                npfkt3y = Replace(fkt3y, "(T)", "(" & z2t & ")")
                ' Converting a Double to text can produce a decimal comma, which is turned back
                ' into a dot.
                npfkt3x = Replace(npfkt3x, ",", ".")
                npfkt3y = Replace(npfkt3y, ",", ".")

                z4t = z2t + (z3t / zeicheneinwert)

                nfkt3x = Replace(fkt3x, "(T)", "(" & z4t & ")")
                nfkt3y = Replace(fkt3y, "(T)", "(" & z4t & ")")
                nfkt3x = Replace(nfkt3x, ",", ".")
                nfkt3y = Replace(nfkt3y, ",", ".")

                ' errZ4x = 1 while the x formula is being evaluated, so err1 can report the x part
                ' as the failing one.
                errZ4x = 1
                z3x = SC.Eval(npfkt3x)

                ' Error 5 skips just this segment without a message, leaving a gap in the curve.
                ' Any other error aborts the whole plot via err1.
                If Err.Number = 5 Then
                ElseIf Err.Number > 0 Then
                    GoTo err1
                Else
                    z4x = SC.Eval(nfkt3x)

                    If Err.Number = 5 Then
                    ElseIf Err.Number > 0 Then
                        GoTo err1
                    Else

                        ' The y formula is now active; from here a failure is reported as a y-part
                        ' error.
                        errZ4x = 0
                        errZ4y = 1

                        z3y = SC.Eval(npfkt3y)

                        If Err.Number = 5 Then
                        ElseIf Err.Number > 0 Then
                            GoTo err1
                        Else

                            z4y = SC.Eval(nfkt3y)

                            If Err.Number = 5 Then
                            ElseIf Err.Number > 0 Then
                                GoTo err1
                            Else
                                errZ4y = 0

                                ' Only segments whose start y lies strictly between txtIY1 and
                                ' txtIY2 are drawn; the end point's y is not checked.
                                If z3y < (txtIY2.Text) And z3y > (txtIY1.Text) Then
                                    ' Linear map of x from [IX1, IX2] onto 0..X0max. Example: IX1
                                    ' = −10, IX2 = 10, X0max = 400, x = 5 gives 15/20·400 = 300.
                                    psysx = neaz5x + ((z3x - txtIX1.Text) / (txtIX2.Text - txtIX1.Text)) * X0max
                                    psysx2 = neaz5y + ((z4x - txtIX1.Text) / (txtIX2.Text - txtIX1.Text)) * X0max
                                    ' y is scaled by X0max over the y range and subtracted from
                                    ' Y0, so larger y values go up on screen. Example: range 20,
                                    ' X0max 400, y = 5 gives Y0 − 100.
                                    psysy = Y0 - z3y * X0max / (txtIY2.Text - txtIY1.Text)
                                    psysy2 = Y0 - z4y * X0max / (txtIY2.Text - txtIY1.Text)
                                    ' Catches conversion errors from the text boxes in the
                                    ' arithmetic above.
                                    If Err.Number > 0 Then GoTo err1
                                    ' Only the start point's pixel y is bounds-checked against
                                    ' 0..X0max before drawing.
                                    If psysy > 0 And psysy < X0max Then
                                        grN.DrawLine(grStift, CInt(psysx), CInt(psysy), CInt(psysx2), CInt(psysy2))
                                    End If
                                End If
                            End If


                        End If
                    End If
                End If

                ' Resetting the flags and Err.Number here stops a skipped error 5 from being seen
                ' as a fresh error on the next pass.
                errZ4x = 0
                errZ4y = 0
                Err.Number = 0

            Next 'z2t

            grStift.Dispose()
            grN.Dispose()

        End If
        ' Also reached when either formula is empty; nothing is drawn in that case.
        lblWarten.Visible = False
        Exit Sub

' Only the loop jumps here, so the pen and graphics objects already exist when they are disposed.
err1:

        grStift.Dispose()
        grN.Dispose()

        ' The x-part message is shown only if the failure happened during an x evaluation. The
        ' error number is shown with it.
        If errZ4x = 1 Then
            MsgBox("Fehler im X-Teil der 3. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            errZ4x = 0
            Err.Number = 0
        End If

        If errZ4y = 1 Then
            MsgBox("Fehler im Y-Teil der 3. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            errZ4y = 0
            Err.Number = 0
        End If
        lblWarten.Visible = False

        ' This general message follows every jump to err1, even after a part-specific message.
        MsgBox("Allgemeiner Fehler", MsgBoxStyle.Critical)

    End Sub

End Class
