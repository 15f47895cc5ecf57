' Plots a parametric curve x(t), y(t) onto the background label when its button is clicked. The
' handler uppercases both formula texts and refuses to run if a placeholder (A) to (G) appears
' while its value box is empty. It then splices the parameter values and the constants for (PI)
' and (E) into both formulas, leaving (T) for the loop. Each loop step puts t and the next t into
' the formulas, evaluates the four strings with the VBScript engine and joins the two resulting
' points with a line. Errors are tracked through Err.Number, with two flags telling the shared
' error block which formula failed.
Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

    Private Sub btFKT2p_Click(sender As System.Object, e As System.EventArgs) Handles btFKT2p.Click
        ' Errors never throw here, so every Eval and conversion that matters is followed by an
        ' Err.Number test; the labels fehler1 and fehler3 rely on this.
        On Error Resume Next
        Dim x0, y_0, x1, y1, t As Double
        Dim Int1 As Integer
        Dim err_X As Integer
        Dim F_x, F_y, F_x_1, F_y_1 As String
        Dim F_x_p, F_y_p, F_x_p_1, F_y_p_1 As String
        ' Each formula string is evaluated as a VBScript expression, so the strings must carry a
        ' dot as decimal separator.
        Dim sc As New MSScriptControl.ScriptControl
        Dim g As Graphics
        Dim x As Double
        Dim x40 As Double
        Dim p As Pen
        Dim w As Double

        Dim l As Integer

        ' Uppercasing makes the lookups of "(A)", "(PI)", "(T)" and the others case-insensitive.
        F_x = UCase(txtFkt2xp.Text)
        F_y = UCase(txtFkt2yp.Text)

        sc.Language = "VBScript"

        ' Only the parenthesised placeholder next to an empty box is rejected. E has no check
        ' because (E) stands for Euler's number, and (T) is the running variable.
        If InStr(1, F_x, "(A)") > 0 And txtPAp.Text = "" Then
            MsgBox("Parameter A ist in Formel2-x gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, F_y, "(A)") > 0 And txtPAp.Text = "" Then
            MsgBox("Parameter A ist in Formel2-y gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, F_x, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel2-x gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, F_y, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel2-y gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, F_x, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel2-x gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, F_y, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel2-y gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, F_x, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel2-x gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, F_y, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel2-y gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, F_x, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist in Formel2-x gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, F_y, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist In Formel2-y gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, F_x, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel2-x gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, F_y, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel2-y gesetzt," & vbCrLf _
            & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If F_x <> "" And F_y <> "" Then

            '  im Text vorhandene Kommas in Punkte wandeln, nur so funktioniert es in allen Systemen
            txtPAp.Text = Replace(txtPAp.Text, ",", ".")
            txtPBp.Text = Replace(txtPBp.Text, ",", ".")
            txtPCp.Text = Replace(txtPCp.Text, ",", ".")
            txtPDp.Text = Replace(txtPDp.Text, ",", ".")
            txtPFp.Text = Replace(txtPFp.Text, ",", ".")
            txtPGp.Text = Replace(txtPGp.Text, ",", ".")

            '****************************************************************************************************
            '  1. Funktion
            '****************************************************************************************************
            ' Multiplikationszeichen einfügen (nötig für "EVAL" Funktion)
            F_x = MultiplikationszeichenEinfuegen(F_x)

            ' Each value is inserted inside parentheses, so a negative value such as -2 becomes
            ' (-2) and keeps its sign in products and powers.
            F_x_p = Replace(F_x, "(A)", "(" & txtPAp.Text & ")")    ' Parameter einfügen (Der wichtigste Teil)
            F_x_p = Replace(F_x_p, "(B)", "(" & txtPBp.Text & ")")
            F_x_p = Replace(F_x_p, "(C)", "(" & txtPCp.Text & ")")
            F_x_p = Replace(F_x_p, "(D)", "(" & txtPDp.Text & ")")
            F_x_p = Replace(F_x_p, "(F)", "(" & txtPFp.Text & ")")
            F_x_p = Replace(F_x_p, "(G)", "(" & txtPGp.Text & ")")
            F_x_p = Replace(F_x_p, "(PI)", "(3.14159265358979)")    ' Parameter einfügen (Der wichtigste Teil)
            F_x_p = Replace(F_x_p, "(E)", "(2.71828182845905)")
            F_x_p = Replace(F_x_p, ",", ".")                                ' Kommas in Punkte wandeln

            '****************************************************************************************************
            '  2. Funktion
            '****************************************************************************************************
            ' Multiplikationszeichen einfügen (nötig für "EVAL" Funktion)
            F_y = MultiplikationszeichenEinfuegen(F_y)

            F_y_p = Replace(F_y, "(A)", "(" & txtPAp.Text & ")") ' Parameter einfügen (Der wichtigste Teil)
            F_y_p = Replace(F_y_p, "(B)", "(" & txtPBp.Text & ")")
            F_y_p = Replace(F_y_p, "(C)", "(" & txtPCp.Text & ")")
            F_y_p = Replace(F_y_p, "(D)", "(" & txtPDp.Text & ")")
            F_y_p = Replace(F_y_p, "(F)", "(" & txtPFp.Text & ")")
            F_y_p = Replace(F_y_p, "(G)", "(" & txtPGp.Text & ")")
            F_y_p = Replace(F_y_p, "(PI)", "(3.14159265358979)") ' Parameter einfügen (Der wichtigste Teil)
            F_y_p = Replace(F_y_p, "(E)", "(2.71828182845905)")
            F_y_p = Replace(F_y_p, ",", ".")                                ' Kommas in Punkte wandeln

            lblWarten.Visible = True
            g = lblBG.CreateGraphics()
            p = New Pen(Color.Black)   ' Stift initialisieren
            ' Int1 is the number of steps the span w is divided into; the loop step is w / Int1.
            Int1 = CInt(txtIntervall.Text) ' Anzahl Schritte
            p.Width = CInt(txtStrich.Text)  ' Linienstärke
            p.Color = lblF2p.BackColor    ' Farbe des Striches

            w = CDbl(txtZ2p.Text) * 2 * 3.14159265358979     ' Kreisfequenz  w = 2*PI*f ; f = 1/T

            ' Example with txtZ2p = 1 and Int1 = 100: checked gives t from 1e-7 to 6.283 in steps
            ' of 0.0628. Unchecked halves w to 3.1416 and runs from -3.1416 to 3.1416 in steps of
            ' 0.0314, which is about 200 segments.
            If cbf2.Checked = True Then
                t = 0.0000001         ' 2 Möglichkeiten der Position der Funktion
            Else
                w = w / 2
                t = w * -1
            End If

            ' With w of zero the step w / Int1 is also zero and nothing can be plotted, so the pen
            ' and graphics are released and the handler stops.
            If w = 0 Then
                g.Dispose()
                p.Dispose()
                lblWarten.Visible = False
                Exit Sub
            End If

            For x = t To w Step w / Int1

                F_x_1 = Replace(F_x_p, "(T)", "(" & x & ")")
                F_y_1 = Replace(F_y_p, "(T)", "(" & x & ")")  ' (x)-Wert in Formel einsetzen

                ' Joining a Double into a string uses the current culture, which may write a comma
                ' decimal. VBScript would then misread it, hence the replacement.
                F_x_1 = Replace(F_x_1, ",", ".")
                F_y_1 = Replace(F_y_1, ",", ".")

                ' x40 is the t of the segment's end point, one step ahead. Each pass draws from t
                ' = x to t = x40, so the last segment ends one step past w.
                x40 = x + (w / (Int1))

                F_x_p_1 = Replace(F_x_p, "(T)", "(" & x40 & ")")
                F_y_p_1 = Replace(F_y_p, "(T)", "(" & x40 & ")")  ' (x)-Wert in Formel einsetzen

                F_x_p_1 = Replace(F_x_p_1, ",", ".")
                F_y_p_1 = Replace(F_y_p_1, ",", ".")

                ' err_X = 1 marks the x formula as the one being evaluated. After both x values
                ' succeed it is cleared, and l marks the y formula instead.
                err_X = 1

                x0 = CDbl(sc.Eval(F_x_1))  ' Plotwerte 1. Punkt
                ' Error 5 (invalid procedure call, e.g. Sqr of a negative number) counts as a gap
                ' in the curve: fehler3 skips this segment and the loop goes on. Any other error
                ' aborts the plot.
                If Err.Number = 5 Then GoTo fehler3
                If Err.Number > 0 Then GoTo fehler1
                x1 = CDbl(sc.Eval(F_x_p_1))  ' Plotwerte 2. Punkt
                If Err.Number = 5 Then GoTo fehler3
                If Err.Number > 0 Then GoTo fehler1

                err_X = 0
                l = 1 ' Variable setzen um Fehler orten zu können beim Fehler, Bspl Rechnung nicht definiert

                y_0 = CDbl(sc.Eval(F_y_1))
                If Err.Number = 5 Then GoTo fehler3
                If Err.Number > 0 Then GoTo fehler1
                y1 = CDbl(sc.Eval(F_y_p_1))
                If Err.Number = 5 Then GoTo fehler3
                If Err.Number > 0 Then GoTo fehler1

                l = 0 ' Fehler ist nicht bei der Rechnung aufgetreten

                ' Only the start point's y is tested, and strictly inside txtIY1..txtIY2; y1 is
                ' not range-checked.
                If y_0 < CDbl(txtIY2.Text) And y_0 > CDbl(txtIY1.Text) Then                       ' Ein Poloynom passt nie ganz
                    ' Plotbereich in Bildschirmauflösung wandeln (oberer Wert x0max muss übereinstimmen)
                    ' Werte Y0 und X0 in Pixel umrechnen
                    ' z.B.: Messwert 200 in einem Bereich(auf der y-Achse) von -100 bis +200 entspricht 100% des Bereiches und somit 100% Pixel

                    Dim pxlx1 As Double = (x0 - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * X0max
                    ' x maps linearly onto 0..X0max. For example, with a range of -10..10, x0 = 0
                    ' lands at half of X0max.
                    Dim pxlx2 As Double = (x1 - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * X0max

                    ' y is measured upward from Y0 and scaled by X0max over the y span. With a
                    ' span of -100..200 and an X0max of 600, y_0 = 100 lies 200 pixels above Y0.
                    Dim pxly1 As Double = Y0 - y_0 * X0max / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))
                    Dim pxly2 As Double = Y0 - y1 * X0max / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))
                    ' Catches a failed conversion of the range boxes. Both flags are 0 at this
                    ' point, so fehler1 shows only the general message.
                    If Err.Number > 0 Then GoTo fehler1

                    ' The start pixel's y must lie strictly between 0 and X0max; x and the end
                    ' point are not clipped.
                    If pxly1 > 0 And pxly1 < X0max Then
                        g.DrawLine(p, CInt(pxlx1), CInt(pxly1), CInt(pxlx2), CInt(pxly2))      ' Linie zeichnen
                    End If
                End If
' Reached after a drawn or skipped segment and after error 5. Clearing Err.Number keeps the next
' step's tests from seeing the old error.
fehler3:
                err_X = 0
                l = 0
                Err.Number = 0
            Next
            ' The pen and graphics are created per click and released here after the loop.
            g.Dispose()
            p.Dispose()
        End If
        ' Common exit for a finished plot and for an empty x or y formula, which draws nothing.
        lblWarten.Visible = False
        Exit Sub

' Entered on any error other than 5. The loop is abandoned, and err_X or l picks the specific
' message.
fehler1:
        If err_X = 1 Then
            MsgBox("Fehler im X-Teil der 2. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            err_X = 0
            Err.Number = 0
        End If
        If l = 1 Then
            MsgBox("Fehler im Y-Teil der 2. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            l = 0
            Err.Number = 0
        End If
        lblWarten.Visible = False
        ' Shown after any specific message, so a failing formula produces two message boxes.
        MsgBox("Allgemeiner Fehler", MsgBoxStyle.Critical)
    End Sub
End Class
