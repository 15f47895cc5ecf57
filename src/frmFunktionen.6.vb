' Plots the second and third user formulas onto the lblBG label, each click handler doing the same
' work for its own text box and colour. A formula is upper-cased, validated by Formeltest,
' rewritten by MultiplikationszeichenEinfuegen, and has its placeholders like (PI), (E) and
' (A)…(G) replaced with numbers. Each sample X is then substituted for (X) and the text is
' evaluated as VBScript. Results are scaled with the shared X0max and Y0 values and drawn as short
' line segments. On Error Resume Next runs throughout, so errors are read from Err after each
' evaluation and cleared before the next one.
Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws function 2 in the colour of lblF2 between the X bounds txtIX1 and txtIX2, split into
    ''' txtIntervall equal steps.
    ''' </summary>
    Private Sub btF2_Click(sender As Object, e As EventArgs) Handles btF2.Click
        On Error Resume Next
        Dim X, y1, x1, y2, x2, y1a, y2a, x2neu As Double

        Dim F As Integer

        Dim S, s1, s2 As String

        Dim Var1 As String

        Dim Puffer1, Puffer2 As String

        Dim Berechnung As MSScriptControl.ScriptControl

        Dim XA As Graphics

        Dim j As Integer


        ' The script engine is created anew on each click. Error 91 is reported below as a
        ' registration problem with msscript.ocx.
        Berechnung = New MSScriptControl.ScriptControl

        S = UCase(txtFKT2.Text)

        Berechnung.Language = "VBScript"

        ' A placeholder counts only in its bracketed form "(A)", so a bare A in the formula is
        ' neither checked here nor substituted later.
        If InStr(1, S, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, S, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, S, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, S, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, S, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, S, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If S = "" Then

        Else
            ' VBScript reads only a period as the decimal separator, so every comma is turned into
            ' a period before evaluation.
            S = Replace(S, ",", ".")

            S1 = S
            ' Formeltest returns "OK" or an error text; that text goes to lblErgebnis and plotting
            ' stops before anything is drawn.
            Var1 = Formeltest(S1, Muster)
            If Var1 <> "OK" Then
                lblErgebnis.Text = Var1
                txtFKT2.Focus()
                Exit Sub

            End If


            S = MultiplikationszeichenEinfuegen(S)
            ' The formula with the inserted multiplication signs is written back, so the user sees
            ' what will actually be evaluated.
            txtFKT2.Text = S
            S = Replace(S, ",", ".")


            ' (E) is replaced here, before the parameters, so the letter E cannot also be used as
            ' a parameter placeholder.
            S = Replace(S, "(PI)", "(3.14159265358979)")
            S = Replace(S, "(E)", "(2.71828182845905)")
            S = Replace(S, "(A)", "(" & txtPA.Text & ")")
            S = Replace(S, "(B)", "(" & txtPB.Text & ")")
            S = Replace(S, "(C)", "(" & txtPC.Text & ")")
            S = Replace(S, "(D)", "(" & txtPD.Text & ")")
            S = Replace(S, "(F)", "(" & txtPF.Text & ")")
            S = Replace(S, "(G)", "(" & txtPG.Text & ")")

            S = Replace(S, ",", ".")

            lblWarten.Visible = True

            XA = lblBG.CreateGraphics

            Dim Stift1 As Pen = New Pen(Color.Black)
            Stift1.Width = CInt(txtStrich.Text)

            Stift1.Color = lblF2.BackColor

            ' F is the number of sub-intervals; for example IX1 = -5, IX2 = 5 and F = 100 give a
            ' step width of 0.1.
            F = txtIntervall.Text

            'Intervall-X1
            x2 = txtIX1.Text
            Dim x2einzel As Double

            Dim x1max As Double
            'Intervall-X2
            x1max = txtIX2.Text

            'Inervall Breite
            x2einzel = (txtIX2.Text - txtIX1.Text) / F
            ' A zero step occurs when both X bounds are equal. The For loop below would then never
            ' advance, so the handler returns early and releases the pen and graphics.
            If x2einzel = 0 Then
                XA.Dispose()
                Stift1.Dispose()
                lblWarten.Visible = False
                Exit Sub
            End If


            For X = x2 To x1max Step x2einzel

                ' Converting the Double to text uses the current culture and can produce a comma,
                ' so it is swapped for a period before VBScript sees it.
                Puffer1 = Replace(X, ",", ".")

                ' Puffer2 is the next sample point, X plus one step, so each pass evaluates both
                ' ends of one segment.
                Puffer2 = Replace((X + (txtIX2.Text - txtIX1.Text) / F), ",", ".")

                ' j = 1 tells the Fehler block that the failure happened while this function was
                ' being evaluated.
                j = 1

                S1 = Replace(S, "(X)", "(" + Puffer1 + ")")
                S2 = Replace(S, "(X)", "(" + Puffer2 + ")")

                y1 = Berechnung.Eval(S1)
                y2 = Berechnung.Eval(S2)

                ' Error 5 is VBScript's invalid-argument error, for example Sqr of a negative
                ' number. That sample is skipped silently, leaving a gap in the curve.
                If Err.Number = 5 Then
                    'Ungültige Prozedur-Argumente
                Else
                    ' Any other error frees the drawing resources and jumps to Fehler, which ends
                    ' the plot.
                    If Err.Number > 0 Then Stift1.Dispose() : XA.Dispose() : GoTo Fehler


                    ' Only the start value y1 must lie strictly inside the Y bounds; y2 is not
                    ' checked, so a segment's end may leave the visible range.
                    If y1 < txtIY2.Text And y1 > txtIY1.Text Then
                        x1 = ((X - txtIX1.Text) / (txtIX2.Text - txtIX1.Text)) * X0max
                        ' X0max scales both axes, and screen y grows downward, so the value is
                        ' subtracted from the baseline Y0. With IY1 = -10, IY2 = 10 and X0max =
                        ' 400, y1 = 2 gives Y0 - 40.
                        y1a = Y0 - ((y1) * X0max / (txtIY2.Text - txtIY1.Text))

                        If (y1a > 0 And y1a < X0max) Then

                            x2neu = ((X + ((txtIX2.Text - txtIX1.Text) / F) - txtIX1.Text) / (txtIX2.Text - txtIX1.Text)) * X0max
                            y2a = Y0 - ((y2) * X0max / (txtIY2.Text - txtIY1.Text))

                            XA.DrawLine(Stift1, CSng(x1), CSng(y1a), CSng(x2neu), CSng(y2a))

                        End If


                    End If


                End If

                j = 0
                ' The error is cleared after every sample; otherwise, under Resume Next, an old
                ' error number would still be set when the next sample is checked.
                Err.Number = 0

            Next
            XA.Dispose()
            Stift1.Dispose()
        End If
        lblWarten.Visible = False
        Exit Sub
Fehler:
        ' Error 91 means the script object was never created, so no formula could be evaluated at
        ' all.
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" + vbNewLine &
                   Err.Number)
            lblWarten.Visible = False
            Exit Sub
        End If
        ' Evaluation errors are reported with their number and description; lblWarten is hidden
        ' again only on this path.
        If j = 1 Then
            MsgBox("Fehler in der 2. Funktion" + vbNewLine &
               Err.Number & vbNewLine &
               Err.Description, MsgBoxStyle.Critical)
            j = 0
            Err.Number = 0
            lblWarten.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Same procedure as the function-2 handler, using txtFKT3, the colour of lblF3 and its own
    ''' error title.
    ''' </summary>
    Private Sub btF3_Click(sender As Object, e As EventArgs) Handles btF3.Click
        On Error Resume Next
        Dim X, y1, x1, y2, x2, y1a, y2a, x2neu As Double

        Dim F As Integer

        Dim S, s1, s2 As String

        Dim Var1 As String

        Dim Puffer1, Puffer2 As String

        Dim Berechnung As MSScriptControl.ScriptControl

        Dim XA As Graphics

        Dim j As Integer


        Berechnung = New MSScriptControl.ScriptControl

        S = UCase(txtFKT3.Text)

        Berechnung.Language = "VBScript"

        If InStr(1, S, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, S, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, S, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, S, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, S, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, S, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbNewLine &
            "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' An empty formula skips everything and just hides the wait label.
        If S = "" Then

        Else
            S = Replace(S, ",", ".")

            S1 = S
            Var1 = Formeltest(S1, Muster)
            If Var1 <> "OK" Then
                lblErgebnis.Text = Var1
                txtFKT3.Focus()
                Exit Sub

            End If


            S = MultiplikationszeichenEinfuegen(S)
            txtFKT3.Text = S
            S = Replace(S, ",", ".")


            S = Replace(S, "(PI)", "(3.14159265358979)")
            S = Replace(S, "(E)", "(2.71828182845905)")
            S = Replace(S, "(A)", "(" & txtPA.Text & ")")
            S = Replace(S, "(B)", "(" & txtPB.Text & ")")
            S = Replace(S, "(C)", "(" & txtPC.Text & ")")
            S = Replace(S, "(D)", "(" & txtPD.Text & ")")
            S = Replace(S, "(F)", "(" & txtPF.Text & ")")
            S = Replace(S, "(G)", "(" & txtPG.Text & ")")

            S = Replace(S, ",", ".")

            lblWarten.Visible = True

            XA = lblBG.CreateGraphics

            Dim Stift1 As Pen = New Pen(Color.Black)
            Stift1.Width = CInt(txtStrich.Text)

            Stift1.Color = lblF3.BackColor

            F = txtIntervall.Text

            ''Intervall-X1
            x2 = txtIX1.Text
            Dim x2einzel As Double

            Dim x1max As Double
            ''Intervall-X2
            x1max = txtIX2.Text

            ''Inervall Breite
            x2einzel = (txtIX2.Text - txtIX1.Text) / F
            ' The handler returns early on equal X bounds because a For loop with a zero step
            ' would never end.
            If x2einzel = 0 Then
                XA.Dispose()
                Stift1.Dispose()
                lblWarten.Visible = False
                Exit Sub
            End If


            ' Each pass maps X and X plus one step to pixels and joins the two evaluated points
            ' with a line.
            For X = x2 To x1max Step x2einzel

                Puffer1 = Replace(X, ",", ".")

                Puffer2 = Replace((X + (txtIX2.Text - txtIX1.Text) / F), ",", ".")

                j = 1

                S1 = Replace(S, "(X)", "(" + Puffer1 + ")")
                S2 = Replace(S, "(X)", "(" + Puffer2 + ")")

                y1 = Berechnung.Eval(S1)
                y2 = Berechnung.Eval(S2)

                ' Invalid-argument errors (5) drop only this sample; other errors abort via
                ' Fehler.
                If Err.Number = 5 Then
                    ''Ungültige Prozedur-Argumente
                Else
                    If Err.Number > 0 Then Stift1.Dispose() : XA.Dispose() : GoTo Fehler


                    If y1 < txtIY2.Text And y1 > txtIY1.Text Then
                        x1 = ((X - txtIX1.Text) / (txtIX2.Text - txtIX1.Text)) * X0max
                        x2neu = ((X + ((txtIX2.Text - txtIX1.Text) / F) - txtIX1.Text) / (txtIX2.Text - txtIX1.Text)) * X0max

                        ' Both screen y values are computed before the visibility check, but only
                        ' y1a is tested against the drawing area's height.
                        y1a = Y0 - ((y1) * X0max / (txtIY2.Text - txtIY1.Text))
                        y2a = Y0 - ((y2) * X0max / (txtIY2.Text - txtIY1.Text))

                        If y1a > 0 And y1a < X0max Then


                            XA.DrawLine(Stift1, CSng(x1), CSng(y1a), CSng(x2neu), CSng(y2a))

                        End If


                    End If


                End If

                j = 0
                ' Clearing Err keeps the next sample's error test independent of this one.
                Err.Number = 0

            Next
            XA.Dispose()
            Stift1.Dispose()
        End If
        lblWarten.Visible = False
        Exit Sub
Fehler:
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" + vbNewLine &
                   Err.Number)
            lblWarten.Visible = False
            Exit Sub
        End If
        ' The message names the third function so the user can tell which formula failed when
        ' several are plotted.
        If j = 1 Then
            MsgBox("Fehler in der 3. Funktion" + vbNewLine &
               Err.Number & vbNewLine &
               Err.Description, MsgBoxStyle.Critical)
            j = 0
            Err.Number = 0
            lblWarten.Visible = False

        End If

    End Sub
End Class
