' Plots a parametric curve, given as two user formulas x(T) and y(T), onto the surface of a label.
' The click handler first checks that every parameter written as "(A)" to "(G)" has a value. It
' then puts those values and the constants PI and E into the upper-cased formula text. Next it
' steps T across a range, putting the current T and the next T into both formulas. A VBScript
' ScriptControl evaluates the four resulting strings, and the two points are scaled to pixels and
' joined by a line. Errors are handled through On Error Resume Next plus explicit Err checks, with
' CalcStep and Step1 recording which formula was being evaluated when control jumps to Fehler.
Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

    Private Sub btFKT1p_Click(sender As System.Object, e As System.EventArgs) Handles btFKT1P.Click
        ' Because every failing statement simply continues, each Eval is followed by an explicit
        ' Err().Number check: error 5 is treated as an invalid value to skip, and any other number
        ' jumps to Fehler.
        On Error Resume Next
        Dim CalcStep As Integer
        Dim Step1 As Integer
        Dim sc As MSScriptControl.ScriptControl
        sc = New MSScriptControl.ScriptControl
        Dim fkt1xt As String
        Dim fkt1yt As String
        Dim fkt1xv As String
        Dim fkt1yv As String
        ' Upper-casing lets the later literal matches such as "(A)", "(PI)", "(E)" and "(T)" work
        ' no matter how the user typed the letters.
        fkt1xt = UCase(txtFkt1xp.Text)
        fkt1yt = UCase(txtFkt1yp.Text)
        sc.Language = "VBScript"

        'Test Parameter
        If InStr(fkt1xt, "(A)") > 0 And txtPAp.Text = "" Then
            ' Parameters are only recognised in bracketed form, so a bare A is neither checked
            ' here nor replaced later; E has no check because "(E)" is replaced by Math.E.
            MsgBox("Parameter A ist in Formel1-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If
        If InStr(fkt1yt, "(A)") > 0 And txtPAp.Text = "" Then
            MsgBox("Parameter A ist in Formel1-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If
        If InStr(fkt1xt, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel1-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If
        If InStr(fkt1yt, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel1-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If

        If InStr(fkt1xt, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel1-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If
        If InStr(fkt1yt, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel1-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If
        If InStr(fkt1xt, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel1-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If
        If InStr(fkt1yt, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel1-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If

        If InStr(fkt1xt, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist in Formel1-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If
        If InStr(fkt1yt, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist In Formel1-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If
        If InStr(fkt1xt, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel1-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If
        If InStr(fkt1yt, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel1-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical) : Exit Sub
        End If

        ' Nothing is drawn unless both formulas are non-empty; otherwise control goes straight to
        ' hiding the wait label.
        If fkt1xt <> "" And fkt1yt <> "" Then
            ' Decimal commas in the parameter boxes become points so VBScript reads them as
            ' numbers; the text boxes themselves are rewritten.
            txtPAp.Text = Replace(txtPAp.Text, ",", ".")
            txtPBp.Text = Replace(txtPBp.Text, ",", ".")
            txtPCp.Text = Replace(txtPCp.Text, ",", ".")
            txtPDp.Text = Replace(txtPDp.Text, ",", ".")
            txtPFp.Text = Replace(txtPFp.Text, ",", ".")
            txtPGp.Text = Replace(txtPGp.Text, ",", ".")

            'konstante werte ersetzen
            fkt1xt = MultiplikationszeichenEinfuegen(fkt1xt)
            ' "(T)" is left in place here and filled in for each step inside the loop.
            fkt1xt = Replace(fkt1xt, "(A)", "(" & txtPAp.Text & ")")
            fkt1xt = Replace(fkt1xt, "(B)", "(" & txtPBp.Text & ")")
            fkt1xt = Replace(fkt1xt, "(C)", "(" & txtPCp.Text & ")")
            fkt1xt = Replace(fkt1xt, "(D)", "(" & txtPDp.Text & ")")
            fkt1xt = Replace(fkt1xt, "(F)", "(" & txtPFp.Text & ")")
            fkt1xt = Replace(fkt1xt, "(G)", "(" & txtPGp.Text & ")")
            fkt1xt = Replace(fkt1xt, "(PI)", "(" & Math.PI & ")")
            fkt1xt = Replace(fkt1xt, "(E)", "(" & Math.E & ")")
            ' Math.PI and Math.E are turned into text using the current culture, which may give a
            ' decimal comma, so commas are converted to points afterwards.
            fkt1xt = Replace(fkt1xt, ",", ".")

            'konstante werte ersetzen
            fkt1yt = MultiplikationszeichenEinfuegen(fkt1yt)
            fkt1yt = Replace(fkt1yt, "(A)", "(" & txtPAp.Text & ")")
            fkt1yt = Replace(fkt1yt, "(B)", "(" & txtPBp.Text & ")")
            fkt1yt = Replace(fkt1yt, "(C)", "(" & txtPCp.Text & ")")
            fkt1yt = Replace(fkt1yt, "(D)", "(" & txtPDp.Text & ")")
            fkt1yt = Replace(fkt1yt, "(F)", "(" & txtPFp.Text & ")")
            fkt1yt = Replace(fkt1yt, "(G)", "(" & txtPGp.Text & ")")
            fkt1yt = Replace(fkt1yt, "(PI)", "(" & Math.PI & ")")
            fkt1yt = Replace(fkt1yt, "(E)", "(" & Math.E & ")")
            fkt1yt = Replace(fkt1yt, ",", ".")


            lblWarten.Visible = True

            Dim gr As Graphics = lblBG.CreateGraphics
            Dim stift As Pen = New Pen(Color.Black)
            Dim intervall As Integer
            ' The step width is Z2 / intervall; for example, Z1 = 1 and an interval of 50 give Z2
            ' = 2π and a step of about 0.0628 when cbF1 is checked.
            intervall = CType(txtIntervall.Text, Integer) * 2
            stift.Width = CInt(txtStrich.Text)
            stift.Color = lblF1p.BackColor
            Dim Z2 As Double = CDbl(txtZ1p.Text) * 2 * Math.PI 'Winkel in Radiant

            Dim x01 As Double
            ' When checked, T runs from just above 0 up to Z2. When unchecked, the range is halved
            ' and centred on zero, so Z1 = 1 gives T from −π to π.
            If cbF1.Checked = True Then
                x01 = 0.0000001
            Else
                Z2 = Z2 / 2
                x01 = Z2 * -1
            End If

            ' A zero range would give a zero step, so the drawing objects are released and the
            ' handler returns before the loop.
            If Z2 = 0 Then
                gr.Dispose()
                stift.Dispose()
                lblWarten.Visible = False
                Exit Sub
            End If

            Dim i As Double
            For i = x01 To Z2 Step Z2 / intervall

                ' i is turned into text that may contain a decimal comma, hence the comma-to-point
                ' replacement that follows.
                fkt1xv = Replace(fkt1xt, "(T)", "(" & i & ")")
                fkt1yv = Replace(fkt1yt, "(T)", "(" & i & ")")
                fkt1xv = Replace(fkt1xv, ",", ".")
                fkt1yv = Replace(fkt1yv, ",", ".")


                'Zum nächsten X
                Dim i1 As Double
                ' i1 is the next sample of T, so each pass draws one segment from the point at i
                ' to the point at i1.
                i1 = i + Z2 / intervall
                Dim fkt1xv1 As String
                Dim fkt1yv1 As String
                fkt1xv1 = Replace(fkt1xt, "(T)", "(" & i1 & ")")
                fkt1yv1 = Replace(fkt1yt, "(T)", "(" & i1 & ")")
                fkt1xv1 = Replace(fkt1xv1, ",", ".")
                fkt1yv1 = Replace(fkt1yv1, ",", ".")


                ' CalcStep is 1 while the x formula is evaluated and Step1 is 1 while the y
                ' formula is, so Fehler can tell which part failed.
                CalcStep = 1
                'berechnen eines X,Y pärchens
                Dim tX, tY As Double
                tX = (sc.Eval(fkt1xv))
                ' Error 5 on the first x evaluation skips the Else branch and falls through to
                ' Weiter, dropping this sample with no message.
                If Err().Number = 5 Then  'Ungültiger Wert -> x-y wert übergehen und nächstes berechnen
                Else
                    If Err().Number > 0 Then GoTo Fehler

                    Dim t2X, t2Y As Double
                    t2X = (sc.Eval(fkt1xv1))
                    If Err().Number = 5 Then GoTo Weiter
                    If Err().Number > 0 Then GoTo Fehler
                    CalcStep = 0

                    Step1 = 1
                    tY = (sc.Eval(fkt1yv))
                    If Err().Number = 5 Then GoTo Weiter
                    If Err().Number > 0 Then GoTo Fehler

                    t2Y = (sc.Eval(fkt1yv1))
                    If Err().Number = 5 Then GoTo Weiter
                    If Err().Number > 0 Then GoTo Fehler
                    Step1 = 0
                    ' Points with |y| above one million are skipped before scaling.
                    If Math.Abs(tY) > 1000000 Then GoTo Weiter
                    ' Only points with y strictly between txtIY1 and txtIY2 are drawn; the
                    ' comparisons rely on implicit conversion of the text box strings.
                    If tY < txtIY2.Text And tY > txtIY1.Text Then
                        Dim Rx As Double
                        ' x maps linearly from [IX1, IX2] to [0, X0max]; for example, IX1 = −10,
                        ' IX2 = 10 and X0max = 400 put tX = 0 at pixel 200.
                        Rx = 0 + ((tX - txtIX1.Text) / (txtIX2.Text - txtIX1.Text)) * X0max

                        Dim t2x_0 As Double
                        t2x_0 = 0 + ((t2X - txtIX1.Text) / (txtIX2.Text - txtIX1.Text)) * X0max

                        Dim TY_0 As Double
                        ' y is scaled by X0max over the y range and subtracted from Y0, so larger
                        ' values sit higher; for example, Y0 = 200, X0max = 400 and a range of 20
                        ' put tY = 5 at row 100.
                        TY_0 = (Y0 - ((tY * X0max) / (txtIY2.Text - txtIY1.Text)))

                        Dim TY2_0 As Double
                        TY2_0 = (Y0 - ((t2Y * X0max) / (txtIY2.Text - txtIY1.Text)))
                        If Err().Number > 0 Then GoTo Fehler
                        ' Only the starting point's row is checked against 0..X0max; the end point
                        ' of the segment is not.
                        If TY_0 > 0 And TY_0 < X0max Then
                            gr.DrawLine(stift, CInt(Rx), CInt(TY_0), CInt(t2x_0), CInt(TY2_0))
                        End If
                    End If
                End If
Weiter:
                CalcStep = 0
                Step1 = 0
                ' Clearing Err here stops a skipped sample's error code from triggering the checks
                ' in the next pass.
                Err().Number = 0
            Next
            gr.Dispose()
            stift.Dispose()
        End If

        lblWarten.Visible = False
        Exit Sub
' Fehler is reached only through GoTo. It reports which formula part failed along with the error
' number, then always shows the general error message as well.
Fehler:
        If CalcStep = 1 Then
            MsgBox("Fehler im X-Teil der 1. Funktion" & vbNewLine & Err().Number, MsgBoxStyle.Critical)
            CalcStep = 0
            Err().Number = 0
        End If
        If Step1 = 1 Then
            MsgBox("Fehler im Y-Teil der 1. Funktion" & vbNewLine & Err().Number, MsgBoxStyle.Critical)
            Step1 = 0
            Err().Number = 0
        End If
        lblWarten.Visible = False
        MsgBox("Allgemeiner Fehler", MsgBoxStyle.Critical)
    End Sub
End Class
