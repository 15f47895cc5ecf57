' Runs a curve analysis of a polynomial of degree up to four, f(x) = dA·x^4 + dB·x^3 + dC·x^2 +
' dD·x + dF, and writes zeros, turning points with min/max labels, inflection points and the
' y-intercept into the form's text boxes. The coefficients dA1 to dD1 serve the turning points and
' dA2 to dC2 the curvature, and all of them are shared fields. For a quartic, a numeric scan over
' txtIX1 to txtIX2 finds the first zero and KubGlei supplies the rest. Lower degrees use KubGlei,
' QuadGlei or a linear formula directly. The text boxes also carry state between passes: a filled
' txtP01X makes the next pass skip the scan. A turning point lying on the x-axis that is not yet
' listed as a zero is written into txtP01X, and the pass is repeated.
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form


#Region "Private Sub"

    ''' <summary>
    ''' Each pass validates the input, reloads the values and fills the result boxes. Label 5
    ''' restarts a pass inside the same loop iteration, and label 8 ends the handler. Label 10 is
    ''' reached through On Error by any runtime error and also ends the handler without a message.
    ''' </summary>
    Private Sub btStartKD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStartKD.Click
        Dim X As Double, Fkt2x As Double
        Dim Fkt3x As Double, Extremum As Boolean, Schritt As Integer
        Dim strX1A As String, strX2A As String, strX3A As String, strY1A As String, strY2A As String, strY3A As String, strY4A As String
        Dim strX1E As String, strX2E As String, strX3E As String, strX4E As String
        Dim X5 As Integer, X6 As Integer

        ' Schritt is raised only at the loop's end, after a turning point on the axis was added as
        ' a zero, so at most three passes end that way.
        Schritt = 0

        While Schritt < 3    '< 3
5:      On Error GoTo 10
        txtFKT2.Text = ""
        txtFKT3.Text = ""
        txtFKT4.Text = ""
        ' Pruefung reports through the shared bolPruefung. A failed check leaves the handler with
        ' only the three boxes above cleared.
        Pruefung()
        If bolPruefung = False Then
            Exit Sub
        End If
        ' This also runs again on every re-entry through GoTo 5.
        Variable_Loeschen()
        GFEinlesen()

        ' Quartic case. An empty txtP01X means no first zero is known yet, so it is searched
        ' numerically. Once it holds a number or "#", the next pass skips the search.
        If Not dA = 0 Then
            If txtP01X.Text = "" Then
                ' txtNSt1 is the scan start. When it is empty, the scan starts at the interval's
                ' left end, txtIX1.
                If txtNSt1.Text = "" Then
                    txtNSt1.Text = CDbl(txtIX1.Text)
                End If
                ' The coarse scan looks for a strict sign change of f between X and X + 0.01, so a
                ' zero where f only touches the axis is not found here. The cell's left end is
                ' kept in txtNSt1. If no change has turned up by the time X passes txtIX2 − 0.02,
                ' "#" records that no zero was found.
                For X = CDbl(txtNSt1.Text) To CDbl(txtIX2.Text) Step 0.01
                    If dA * X ^ 4 + dB * X ^ 3 + dC * X ^ 2 + dD * X + dF > 0 _
                        And dA * (X + 0.01) ^ 4 + dB * (X + 0.01) ^ 3 + dC * (X + 0.01) ^ 2 + dD * (X + 0.01) + dF < 0 _
                            Or dA * X ^ 4 + dB * X ^ 3 + dC * X ^ 2 + dD * X + dF < 0 And dA * (X + 0.01) ^ 4 + dB * (X + 0.01) ^ 3 + dC * (X + 0.01) ^ 2 + dD * (X + 0.01) + dF > 0 _
                                Then
                        txtNSt1.Text = X
                        Exit For
                    Else
                        If X > CDbl(txtIX2.Text) - 0.02 Then
                            txtP01X.Text = "#"
                            Exit For
                        End If
                    End If
                Next X
                ' "#" skips the fine scan. In both outcomes control goes through label 6 back to
                ' label 5 with txtP01X filled, so the next pass skips the search and reaches the
                ' code below.
                If txtP01X.Text = "#" Then
                    GoTo 6
                End If
                ' The fine scan repeats the same test in steps of 0.00001 from the coarse cell, so
                ' a hit inside that 0.01 cell takes at most about 1000 steps.
                For X = CDbl(txtNSt1.Text) To CDbl(txtIX2.Text) Step 0.00001
                    If dA * X ^ 4 + dB * X ^ 3 + dC * X ^ 2 + dD * X + dF > 0 _
                        And dA * (X + 0.00001) ^ 4 + dB * (X + 0.00001) ^ 3 + dC * (X + 0.00001) ^ 2 + dD * (X + 0.00001) + dF < 0 _
                        Or dA * X ^ 4 + dB * X ^ 3 + dC * X ^ 2 + dD * X + dF < 0 _
                            And dA * (X + 0.00001) ^ 4 + dB * (X + 0.00001) ^ 3 + dC * (X + 0.00001) ^ 2 + dD * (X + 0.00001) + dF > 0 Then
                        ' The hit is written with five decimals. For example, X = 1.234561 gives
                        ' 123456.1 + 0.5 = 123456.6; CInt makes that 123457, which is shown as
                        ' 1.23457.
                        txtP01X.Text = CInt(X * 100000 + 0.5) / 100000
                        Exit For
                    Else
                        If X > CDbl(txtIX2.Text) - 0.00002 Then
                            txtP01X.Text = "#"
                            Exit For
                        End If
                    End If
                Next X
6:              GoTo 5
            End If
            ' "#" means no zero was found, so no further zeros are computed. Otherwise KubGlei on
            ' hgA to hgD supplies up to three more, each written with y = 0.
            If txtP01X.Text = "#" Then

            Else
                ' KubGlei returns three fields separated by "|", and any of them may be empty. The
                ' InStr parsing needs both separators, because a missing one makes Mid raise an
                ' error and the error handler end the click.
                strX1A = KubGlei(hgA, hgB, hgC, hgD)
                X5 = InStr(1, strX1A, "|")
                X6 = InStr(X5 + 1, strX1A, "|")
                strX2A = Mid(strX1A, 1, X5 - 1)

                If strX2A = "" Then
                    txtP02X.Text = ""
                    txtP02Y.Text = ""
                Else
                    txtP02X.Text = strX2A
                    txtP02Y.Text = "0"
                End If

                strX2A = Mid(strX1A, X5 + 1, X6 - X5 - 1)

                If strX2A = "" Then
                    txtP03X.Text = ""
                    txtP03Y.Text = ""
                Else
                    txtP03X.Text = strX2A
                    txtP03Y.Text = "0"
                End If

                strX3A = Mid(strX1A, X6 + 1, Len(strX1A) - X6)

                If strX3A = "" Then
                    txtP04X.Text = ""
                    txtP04Y.Text = ""
                Else
                    txtP04X.Text = strX3A
                    txtP04Y.Text = "0"
                End If
            End If

            ' The turning-point x values come from KubGlei on dA1 to dD1. They are written
            ' unformatted, like the zeros above, so the later text comparison can match them. Each
            ' y is f at that x, rounded to four decimals.
            strX1A = KubGlei(dA1, dB1, dC1, dD1)
            X5 = InStr(1, strX1A, "|")
            X6 = InStr(X5 + 1, strX1A, "|")
            strX3A = Mid(strX1A, 1, X5 - 1)
            strX2A = Mid(strX1A, X5 + 1, X6 - X5 - 1)
            strX1A = Mid(strX1A, X6 + 1, Len(strX1A) - X6)

            If strX3A = "" Then
                txtPE1X.Text = ""
                txtPE1Y.Text = ""
            Else
                X = CDbl(strX3A)
                txtPE1X.Text = strX3A
                txtPE1Y.Text = Format(dA * X ^ 4 + dB * X ^ 3 + dC * X ^ 2 + dD * X + dF, "0.0000")
            End If

            If strX2A = "" Then
                txtPE2X.Text = ""
                txtPE2Y.Text = ""
            Else
                Fkt2x = CDbl(strX2A)
                txtPE2X.Text = strX2A
                txtPE2Y.Text = Format(dA * Fkt2x ^ 4 + dB * Fkt2x ^ 3 + dC * Fkt2x ^ 2 + dD * Fkt2x + dF, "0.0000")
            End If

            If strX1A = "" Then
                txtPE3X.Text = ""
                txtPE3Y.Text = ""
            Else
                Fkt3x = CDbl(strX1A)
                txtPE3X.Text = strX1A
                txtPE3Y.Text = Format(dA * Fkt3x ^ 4 + dB * Fkt3x ^ 3 + dC * Fkt3x ^ 2 + dD * Fkt3x + dF, "0.0000")
            End If


            ' min or max follows from the sign of dA2·X^2 + dB2·X + dC2 at the turning point, and
            ' a value of zero blanks the label. X, Fkt2x and Fkt3x keep older values when a field
            ' was empty, which is why the > and < tests also check the text box.
            If dA2 * X ^ 2 + dB2 * X + dC2 > 0 And txtPE1X.Text <> "" Then
                lblMMPE1.Text = "min"
            End If
            If dA2 * X ^ 2 + dB2 * X + dC2 < 0 And txtPE1X.Text <> "" Then
                lblMMPE1.Text = "max"
            End If
            If dA2 * X ^ 2 + dB2 * X + dC2 = 0 Then
                lblMMPE1.Text = ""
            End If

            If dA2 * Fkt2x ^ 2 + dB2 * Fkt2x + dC2 > 0 And txtPE2X.Text <> "" Then
                lblMMPE2.Text = "min"
            End If
            If dA2 * Fkt2x ^ 2 + dB2 * Fkt2x + dC2 < 0 And txtPE2X.Text <> "" Then
                lblMMPE2.Text = "max"
            End If
            If dA2 * Fkt2x ^ 2 + dB2 * Fkt2x + dC2 = 0 Then
                lblMMPE2.Text = ""
            End If

            If dA2 * Fkt3x ^ 2 + dB2 * Fkt3x + dC2 > 0 And txtPE3X.Text <> "" Then
                lblMMPE3.Text = "min"
            End If
            If dA2 * Fkt3x ^ 2 + dB2 * Fkt3x + dC2 < 0 And txtPE3X.Text <> "" Then
                lblMMPE3.Text = "max"
            End If
            If dA2 * Fkt3x ^ 2 + dB2 * Fkt3x + dC2 = 0 Then
                lblMMPE3.Text = ""
            End If

            ' QuadGlei returns two fields separated by "|". They are the inflection x values,
            ' shown with four decimals and with their f values.
            strX1A = QuadGlei(dA2, dB2, dC2)
            X5 = InStr(1, strX1A, "|")
            strX3A = Mid(strX1A, 1, X5 - 1)
            strX2A = Mid(strX1A, X5 + 1, Len(strX1A) - X5)
            If strX3A = "" Then
                txtPW1X.Text = ""
                txtPW1Y.Text = ""
            Else
                X = CDbl(strX3A)
                txtPW1X.Text = Format(X, "0.0000")
                txtPW1Y.Text = Format(dA * X ^ 4 + dB * X ^ 3 + dC * X ^ 2 + dD * X + dF, "0.0000")
            End If
            If strX3A = "" Then
                txtPW2X.Text = ""
                txtPW2Y.Text = ""
            Else
                Fkt2x = CDbl(strX2A)
                txtPW2X.Text = Format(Fkt2x, "0.0000")
                txtPW2Y.Text = Format(dA * Fkt2x ^ 4 + dB * Fkt2x ^ 3 + dC * Fkt2x ^ 2 + dD * Fkt2x + dF, "0.0000")
            End If
        End If
        ' btF1_Click runs for every degree, after the quartic results are written but before the
        ' lower-degree branches below fill their boxes.
        btF1_Click(sender, e)

        ' Third-degree case: the zeros come straight from KubGlei, the turning points from the
        ' quadratic dB1 to dD1, and the min/max test uses the linear dB2*X + dC2. Zeros and turning
        ' points are written alike, so that a double zero is found again among the turning points.
        If dA = 0 And Not dB = 0 Then
            strX1A = KubGlei(dB, dC, dD, dF)
            X5 = InStr(1, strX1A, "|")
            X6 = InStr(X5 + 1, strX1A, "|")
            strX3A = Mid(strX1A, 1, X5 - 1)

            If strX3A = "" Then
                txtP01X.Text = ""
                txtP01Y.Text = ""
            Else
                txtP01X.Text = Format(CDbl(strX3A), "0.0000")
                txtP01Y.Text = "0"
            End If

            strX2A = Mid(strX1A, X5 + 1, X6 - X5 - 1)

            If strX2A = "" Then
                txtP02X.Text = ""
                txtP02Y.Text = ""
            Else
                txtP02X.Text = Format(CDbl(strX2A), "0.0000")
                txtP02Y.Text = "0"
            End If

            strX1A = Mid(strX1A, X6 + 1, Len(strX1A) - X6)

            If strX1A = "" Then
                txtP03X.Text = ""
                txtP03Y.Text = ""
            Else
                txtP03X.Text = Format(CDbl(strX1A), "0.0000")
                txtP03Y.Text = "0"
            End If

            strX1A = QuadGlei(dB1, dC1, dD1)
            X5 = InStr(1, strX1A, "|")
            strX3A = Mid(strX1A, 1, X5 - 1)
            strX2A = Mid(strX1A, X5 + 1, Len(strX1A) - X5)

            If strX3A = "" Then
                txtPE1X.Text = ""
                txtPE1Y.Text = ""
            Else
                X = CDbl(strX3A)
                txtPE1X.Text = Format(X, "0.0000")
                txtPE1Y.Text = Format(dB * X ^ 3 + dC * X ^ 2 + dD * X + dF, "0.0000")
                If dB2 * X + dC2 > 0 Then
                    lblMMPE1.Text = "min"
                End If
                If dB2 * X + dC2 < 0 Then
                    lblMMPE1.Text = "max"
                End If
                If dB2 * X + dC2 = 0 Then
                    lblMMPE1.Text = ""
                End If
            End If

            If strX2A = "" Then
                txtPE2X.Text = ""
                txtPE2Y.Text = ""
            Else
                Fkt2x = CDbl(strX2A)
                txtPE2X.Text = Format(Fkt2x, "0.0000")
                txtPE2Y.Text = Format(dB * Fkt2x ^ 3 + dC * Fkt2x ^ 2 + dD * Fkt2x + dF, "0.0000")
                If dB2 * Fkt2x + dC2 > 0 Then
                    lblMMPE2.Text = "min"
                End If
                If dB2 * Fkt2x + dC2 < 0 Then
                    lblMMPE2.Text = "max"
                End If
                If dB2 * Fkt2x + dC2 = 0 Then
                    lblMMPE2.Text = ""
                End If

            End If

            ' The cubic's single inflection point is the root of the linear dB2·X + dC2. For
            ' example, dB2 = 6 and dC2 = −12 give X = 2.
            X = -dC2 / dB2

            txtPW1X.Text = Format(X, "0.0000")
            txtPW1Y.Text = Format(dB * X ^ 3 + dC * X ^ 2 + dD * X + dF, "0.0000")

        End If

        ' Quadratic case. QuadGlei on dC, dD and dF gives the zeros, and the vertex is the root of
        ' the linear dC1·X + dD1.
        If dA = 0 And dB = 0 And Not dC = 0 Then

            strX1A = QuadGlei(dC, dD, dF)
            X5 = InStr(1, strX1A, "|")
            strX1E = Mid(strX1A, 1, X5 - 1)
            strX2E = Mid(strX1A, X5 + 1, Len(strX1A) - X5)

            If strX1E = "" Then
                txtP01X.Text = ""
                txtP01Y.Text = ""
            Else
                X = CDbl(strX1E)
                txtP01X.Text = Format(X, "0.0000")
                txtP01Y.Text = "0"
            End If

            If strX2E = "" Then
                txtP02X.Text = ""
                txtP02Y.Text = ""
            Else
                Fkt2x = CDbl(strX2E)
                txtP02X.Text = Format(Fkt2x, "0.0000")
                txtP02Y.Text = "0"
            End If

            ' For example, dC1 = 2 and dD1 = −4 give X = 2.
            X = -dD1 / dC1
            txtPE1X.Text = Format(X, "0.0000")
            txtPE1Y.Text = Format(dB * X ^ 3 + dC * X ^ 2 + dD * X + dF, "0.0000")
            If dB2 * X + dC2 > 0 Then
                lblMMPE1.Text = "min"
            End If
            If dB2 * X + dC2 < 0 Then
                lblMMPE1.Text = "max"
            End If
            If dB2 * X + dC2 = 0 Then
                lblMMPE1.Text = ""
            End If


        End If

        ' Linear case: the one zero is at −dF/dD, so 2x − 6 gives 3. When dA to dD are all zero,
        ' none of the branches writes a zero or turning point.
        If dA = 0 And dB = 0 And dC = 0 And Not dD = 0 Then

            X = -dF / dD
            txtP01X.Text = Format(X, "0.0000")
            txtP01Y.Text = "0"

        End If

        ' The y-intercept is always (0, dF).
        txtPYX.Text = "0"
        txtPYY.Text = dF

        ' Assigning the Double to a String turns "0.0000" into "0". So strY1A = "0" below means
        ' the turning point's y rounds to zero at four decimals.
        If txtPE1Y.Text <> "" Then
            strY1A = CDbl(txtPE1Y.Text)
        Else
            strY1A = ""

        End If
        If txtPE2Y.Text <> "" Then
            strY2A = CDbl(txtPE2Y.Text)
        Else
            strY2A = ""

        End If
        If txtPE3Y.Text <> "" Then
            strY3A = CDbl(txtPE3Y.Text)
        Else
            strY3A = ""

        End If

        ' A turning point on the x-axis is a zero that the sign-change scan cannot see. Each of
        ' the three is compared as text with txtP01X to txtP04X, and the first unlisted one
        ' becomes txtP01X for a new pass. For example, (x^2 − 1)^2 never changes sign, so the scan
        ' leaves "#", but its turning points at −1 and 1 have y = 0.
        Extremum = True
        If strY1A = "0" Then
            strY4A = txtPE1X.Text

            If txtP01X.Text <> "" Then
                strX1E = txtP01X.Text
            Else
                strX1E = ""
            End If

            If txtP02X.Text <> "" Then
                strX2E = txtP02X.Text
            Else
                strX2E = ""
            End If

            If txtP03X.Text <> "" Then
                strX3E = txtP03X.Text
            Else
                strX3E = ""
            End If

            If txtP04X.Text <> "" Then
                strX4E = txtP04X.Text
            Else
                strX4E = ""
            End If

            ' Only an exact text match counts as already listed, which relies on zeros and turning
            ' points being written in the same form.
            If strY4A = strX1E Or strY4A = strX2E Or strY4A = strX3E Or strY4A = strX4E Then

            Else
                txtP01X.Text = strY4A
                Extremum = False
                ' GoTo 9 skips the remaining checks, so one pass adds at most one such zero.
                GoTo 9
            End If

        End If
        If strY2A = "0" Then
            strY4A = txtPE2X.Text

            If txtP01X.Text <> "" Then
                strX1E = txtP01X.Text
            Else
                strX1E = ""
            End If

            If txtP02X.Text <> "" Then
                strX2E = txtP02X.Text
            Else
                strX2E = ""
            End If

            If txtP03X.Text <> "" Then
                strX3E = txtP03X.Text
            Else
                strX3E = ""
            End If

            If txtP04X.Text <> "" Then
                strX4E = txtP04X.Text
            Else
                strX4E = ""
            End If

            If strY4A = strX1E Or strY4A = strX2E Or strY4A = strX3E Or strY4A = strX4E Then

            Else
                txtP01X.Text = strY4A
                Extremum = False
                GoTo 9
            End If

        End If
        If strY3A = "0" Then
            strY4A = txtPE3X.Text

            If txtP01X.Text <> "" Then
                strX1E = txtP01X.Text
            Else
                strX1E = ""
            End If

            If txtP02X.Text <> "" Then
                strX2E = txtP02X.Text
            Else
                strX2E = ""
            End If

            If txtP03X.Text <> "" Then
                strX3E = txtP03X.Text
            Else
                strX3E = ""
            End If

            If txtP04X.Text <> "" Then
                strX4E = txtP04X.Text
            Else
                strX4E = ""
            End If

            If strY4A = strX1E Or strY4A = strX2E Or strY4A = strX3E Or strY4A = strX4E Then
                ' This turning point is already listed, so nothing is added and the handler ends.
                GoTo 8
            End If

            txtP01X.Text = strY4A
            Extremum = False

9:      End If   'Extremum Ende

        ' If no turning point on the axis was added, the results are final. Otherwise Schritt is
        ' raised and, while it is below 3, another pass runs with the new txtP01X.
        If Extremum = True Then
            GoTo 8
        End If

        Schritt = Schritt + 1
        End While
8:
        ' The label 10 line below is the On Error target and leads straight to End Sub.
        Exit Sub
10:
    End Sub

#End Region


End Class
