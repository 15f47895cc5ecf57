' Plots the fifth and sixth user formulas onto lblBG and supplies the keypad handlers that type
' formula pieces into txtF. Each plot handler first makes sure every parameter placeholder it uses
' has a value. It then checks the formula with Formeltest, rewrites it with
' MultiplikationszeichenEinfuegen, and substitutes constants and parameter values as literal text.
' Next it evaluates the finished VBScript expression through a ScriptControl at two x values per
' pixel column and draws 429 short segments, mapping each axis linearly or by decades according to
' bXlog and bYlog. Both handlers call XminXmaxYminYmax before reading dXmin, dXmax, dYmin and
' dYmax, and the keypad inserts the exact tokens, such as "(PI)" or "SIN(", that the handlers
' later search for.
Imports System.Math

Partial Public Class frmLogarithmus
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Draws function 5 in the color of lblF5. Under On Error Resume Next a failing statement is
    ''' skipped and execution goes on, so a non-numeric txtStrich leaves the pen at its constructed
    ''' width of 1 rather than stopping the plot; the loop relies on the same mode to survive x
    ''' values where the formula cannot be evaluated.
    ''' </summary>
    Private Sub btF5_Click(sender As Object, e As EventArgs) Handles btF5.Click
        On Error Resume Next
        Dim dX1 As Double, dX2 As Double, dY1 As Double, dY2 As Double
        Dim zug As Integer
        Dim FNr As String
        Dim sFnX1 As String, sFnX2 As String
        Dim ExpoX As Integer, ExpoY As Integer
        Dim i As Integer
        Dim dYPix1 As Double, dYPix2 As Double
        Dim sc As MSScriptControl.ScriptControl
        Dim xx As String, yy As String, f As String
        Dim BG As Graphics
        Dim pen As Pen

        ' A new script control is made on every click and set to VBScript before any Eval, so the
        ' accepted syntax is VBScript's, including its ^ operator and functions such as SIN and
        ' SQR.
        sc = New MSScriptControl.ScriptControl
        XminXmaxYminYmax()

        ' Upper-casing lets the placeholder tests below match "(a)" as well as "(A)".
        FNr = UCase(txtFKT5.Text)
        sc.Language = "VBScript"

        ' Every placeholder used needs a value in its box, since an empty box would turn "(A)"
        ' into "()" after substitution. E is not among the parameters because "(E)" stands for
        ' Euler's number. The first missing value stops the handler before the waiting label is
        ' shown.
        If InStr(1, FNr, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, FNr, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, FNr, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, FNr, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, FNr, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, FNr, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If FNr <> "" Then

            ' Commas become dots before Formeltest, so a German decimal such as 2,5 is judged as
            ' 2.5.
            FNr = Replace(FNr, ",", ".")
            f = FNr
            ' Formeltest returns the text "OK" for an accepted formula; any other text is shown as
            ' the message in lblErgebnis, and the cursor goes back into the formula box.
            Dim S As String = Formeltest(f, Muster)
            If S <> "OK" Then
                lblErgebnis.Text = S
                txtFKT5.Focus()
                Exit Sub
            End If

            FNr = MultiplikationszeichenEinfuegen(FNr)
            ' Writing the rewritten formula back lets the user see the form that is actually
            ' plotted.
            txtFKT5.Text = FNr

            FNr = Replace(FNr, ",", ".")
            FNr = Replace(FNr, "(PI)", "(3.14159265358979)")
            FNr = Replace(FNr, "(E)", "(2.71828182845905)")
            ' Substitution is plain text and keeps the parentheses, so "(A)*(X)" with A entered as
            ' -1,5 becomes "(-1,5)*(X)", which the last comma pass turns into "(-1.5)*(X)".
            FNr = Replace(FNr, "(A)", "(" & txtPA.Text & ")")
            FNr = Replace(FNr, "(B)", "(" & txtPB.Text & ")")
            FNr = Replace(FNr, "(C)", "(" & txtPC.Text & ")")
            FNr = Replace(FNr, "(D)", "(" & txtPD.Text & ")")
            FNr = Replace(FNr, "(F)", "(" & txtPF.Text & ")")
            FNr = Replace(FNr, "(G)", "(" & txtPG.Text & ")")
            ' The parameter text is inserted after the earlier comma passes, so this pass is the
            ' one that converts decimal commas typed into txtPA to txtPG.
            FNr = Replace(FNr, ",", ".")

            ' The waiting label appears only after all checks have passed and is hidden again at
            ' the end.
            lblWarten.Visible = True
            ' Lines drawn through CreateGraphics are not kept by the label, so a repaint of lblBG
            ' removes them.
            BG = lblBG.CreateGraphics()
            pen = New Pen(Color.Black)
            pen.Width = CInt(txtStrich.Text)
            ' The curve color is copied from lblF5's background, linking this function's line to
            ' that label's color.
            pen.Color = lblF5.BackColor

            ' For a logarithmic x axis the ratio dXmax/dXmin must be exactly 10, 100 or 1000,
            ' giving one to three decades; any other ratio leaves ExpoX at 0. Example: dXmin = 1,
            ' dXmax = 100 gives ExpoX = 2.
            If bXlog = 1 Then
                Select Case (dXmax / dXmin)
                    Case 10
                        ExpoX = 1
                    Case 100
                        ExpoX = 2
                    Case 1000
                        ExpoX = 3
                End Select
            End If

            ' The same decade rule for the y axis: dYmin = 1, dYmax = 1000 gives ExpoY = 3.
            If bYlog = 1 Then
                Select Case (dYmax / dYmin)
                    Case 10
                        ExpoY = 1
                    Case 100
                        ExpoY = 2
                    Case 1000
                        ExpoY = 3
                End Select
            End If

            ' zug walks 429 pixel columns; each pass draws from column zug to zug + 1, so the
            ' curve spans columns 0 to 429.
            For zug = 0 To 428
                If bXlog = 0 Then
                    ' Linear x is measured from 0 in steps of (dXmax - dXmin)/429: with a width of
                    ' 10, zug = 428 gives dX2 = 429·10/429 = 10.
                    dX1 = zug * (dXmax - dXmin) / 429.0#
                    dX2 = (zug + 1) * (dXmax - dXmin) / 429.0#
                End If

                If bXlog = 1 Then
                    ' Log x is dXmin·10^(zug·ExpoX/429). With dXmin = 1 and ExpoX = 2, zug = 0
                    ' gives 1, and dX2 at zug = 428 reaches 10^2 = 100.
                    dX1 = dXmin * 10 ^ (zug / (429.0# / ExpoX))
                    dX2 = dXmin * 10 ^ ((zug + 1) / (429.0# / ExpoX))
                End If

                ' Double.ToString follows the current culture and may write a decimal comma, which
                ' VBScript would not read as a decimal point, hence the replacement.
                sFnX1 = dX1.ToString
                sFnX2 = dX2.ToString
                sFnX1 = Replace(sFnX1, ",", ".")
                sFnX2 = Replace(sFnX2, ",", ".")

                ' Bracketing the number keeps signs intact: x = -2 turns "(X)^2" into "(-2)^2".
                i = 1 : xx = Replace(FNr, "(X)", "(" & sFnX1 & ")") : yy = Replace(FNr, "(X)", "(" & sFnX2 & ")")

                ' Eval's result is converted to Double; if evaluation or conversion fails, Err is
                ' set and the assignment is skipped, so the stale value is never drawn because of
                ' the Err test below.
                dY1 = sc.Eval(xx)
                dY2 = sc.Eval(yy)

                ' Any error, such as error 5 (invalid procedure call or argument, for example SQR of
                ' a negative number or LOG of zero), skips only this segment. The curve goes on at
                ' the next column.
                If Err.Number <> 0 Then
                Else
                    ' Only the start value is tested against the y range; dY2 is mapped unchecked,
                    ' so a segment leaving the range can extend past the top or bottom edge.
                    If dY1 <= dYmax And dY1 >= dYmin Then
                        If bYlog = 0 Then
                            ' Screen y grows downward, so the scale is flipped: with dYmin = -5
                            ' and dYmax = 5, y = 5 maps to 0, y = 0 to 214.5 and y = -5 to 429.
                            dYPix1 = 429 - (429 * (dY1 - dYmin) / (dYmax - dYmin))
                            dYPix2 = 429 - (429 * (dY2 - dYmin) / (dYmax - dYmin))
                        End If

                        If bYlog = 1 Then
                            ' 0.43429 is approximately 1/ln 10, turning Math.Log's natural
                            ' logarithm into log10, so the pixel is 429 -
                            ' (429/ExpoY)·log10(dY/dYmin). With dYmin = 1 and ExpoY = 2, y = 10
                            ' lands at 214.5 and y = 100 at 0.
                            dYPix1 = 429 + ((429 / ExpoY) * (-0.43429 * Log(dY1 / dYmin)))
                            dYPix2 = 429 + ((429 / ExpoY) * (-0.43429 * Log(dY2 / dYmin)))
                        End If

                        ' The column index serves directly as the x pixel; CSng selects DrawLine's
                        ' single-precision overload.
                        BG.DrawLine(pen, CSng(zug), CSng(dYPix1), CSng(zug + 1), CSng(dYPix2))
                    End If
                End If
                i = 0
                ' Clearing Err gives each column its own error test; without it one failed
                ' evaluation would suppress every later segment.
                Err.Number = 0
            Next zug
            ' Both drawing objects are disposed only on the path that created them.
            BG.Dispose()
            pen.Dispose()
        End If
        ' Also reached with an empty formula, in which case nothing is drawn.
        lblWarten.Visible = False
        Exit Sub
    End Sub

    ''' <summary>
    ''' Plots function 6 from txtFKT6 in lblF6's color with the same steps as btF5_Click; a change
    ''' to the plotting must be made in both handlers to keep the curves consistent.
    ''' </summary>
    Private Sub btF6_Click(sender As Object, e As EventArgs) Handles btF6.Click
        On Error Resume Next
        Dim dX1 As Double, dX2 As Double, dY1 As Double, dY2 As Double
        Dim zug As Integer
        Dim FNr As String
        Dim sFnX1 As String, sFnX2 As String
        Dim ExpoX As Integer, ExpoY As Integer
        Dim i As Integer
        Dim dYPix1 As Double, dYPix2 As Double
        Dim sc As MSScriptControl.ScriptControl
        Dim xx As String, yy As String, f As String
        Dim BG As Graphics
        Dim pen As Pen

        sc = New MSScriptControl.ScriptControl
        XminXmaxYminYmax()

        FNr = UCase(txtFKT6.Text)
        sc.Language = "VBScript"

        ' Same placeholder check as for function 5, applied to the function 6 text.
        If InStr(1, FNr, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, FNr, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, FNr, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, FNr, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, FNr, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, FNr, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbCrLf &
                     "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If FNr <> "" Then

            FNr = Replace(FNr, ",", ".")
            f = FNr
            ' Only the exact text "OK" lets plotting continue.
            Dim S As String = Formeltest(f, Muster)
            If S <> "OK" Then
                lblErgebnis.Text = S
                txtFKT6.Focus()
                Exit Sub
            End If


            FNr = MultiplikationszeichenEinfuegen(FNr)
            ' The formula with inserted multiplication signs replaces what the user typed in
            ' txtFKT6.
            txtFKT6.Text = FNr

            FNr = Replace(FNr, ",", ".")
            FNr = Replace(FNr, "(PI)", "(3.14159265358979)")
            FNr = Replace(FNr, "(E)", "(2.71828182845905)")
            FNr = Replace(FNr, "(A)", "(" & txtPA.Text & ")")
            FNr = Replace(FNr, "(B)", "(" & txtPB.Text & ")")
            FNr = Replace(FNr, "(C)", "(" & txtPC.Text & ")")
            FNr = Replace(FNr, "(D)", "(" & txtPD.Text & ")")
            FNr = Replace(FNr, "(F)", "(" & txtPF.Text & ")")
            FNr = Replace(FNr, "(G)", "(" & txtPG.Text & ")")
            FNr = Replace(FNr, ",", ".")

            lblWarten.Visible = True
            BG = lblBG.CreateGraphics()
            pen = New Pen(Color.Black)
            pen.Width = CInt(txtStrich.Text)
            ' The curve color for function 6 comes from lblF6's background.
            pen.Color = lblF6.BackColor

            If bXlog = 1 Then
                Select Case (dXmax / dXmin)
                    Case 10
                        ExpoX = 1
                    Case 100
                        ExpoX = 2
                    Case 1000
                        ExpoX = 3
                End Select
            End If

            If bYlog = 1 Then
                Select Case (dYmax / dYmin)
                    Case 10
                        ExpoY = 1
                    Case 100
                        ExpoY = 2
                    Case 1000
                        ExpoY = 3
                End Select
            End If

            For zug = 0 To 428
                If bXlog = 0 Then
                    dX1 = zug * (dXmax - dXmin) / 429.0#
                    dX2 = (zug + 1) * (dXmax - dXmin) / 429.0#
                End If

                If bXlog = 1 Then
                    dX1 = dXmin * 10 ^ (zug / (429.0# / ExpoX))
                    dX2 = dXmin * 10 ^ ((zug + 1) / (429.0# / ExpoX))
                End If

                sFnX1 = dX1.ToString
                sFnX2 = dX2.ToString
                sFnX1 = Replace(sFnX1, ",", ".")
                sFnX2 = Replace(sFnX2, ",", ".")

                i = 1 : xx = Replace(FNr, "(X)", "(" & sFnX1 & ")") : yy = Replace(FNr, "(X)", "(" & sFnX2 & ")")

                dY1 = sc.Eval(xx)
                dY2 = sc.Eval(yy)

                ' As for function 5, a failed Eval at either end skips only this column's segment.
                If Err.Number <> 0 Then
                Else
                    If dY1 <= dYmax And dY1 >= dYmin Then
                        If bYlog = 0 Then
                            dYPix1 = 429 - (429 * (dY1 - dYmin) / (dYmax - dYmin))
                            dYPix2 = 429 - (429 * (dY2 - dYmin) / (dYmax - dYmin))
                        End If

                        If bYlog = 1 Then
                            dYPix1 = 429 + ((429 / ExpoY) * (-0.43429 * Log(dY1 / dYmin)))
                            dYPix2 = 429 + ((429 / ExpoY) * (-0.43429 * Log(dY2 / dYmin)))
                        End If

                        BG.DrawLine(pen, CSng(zug), CSng(dYPix1), CSng(zug + 1), CSng(dYPix2))
                    End If
                End If
                i = 0
                ' Clearing Err keeps one bad column from hiding all later ones.
                Err.Number = 0
            Next zug
            BG.Dispose()
            pen.Dispose()
        End If
        lblWarten.Visible = False
        Exit Sub
    End Sub

    'Tasten vom 0 bis zum 9
    Private Sub bt1_Click(sender As Object, e As EventArgs) Handles bt1.Click
        ' Assigning SelectedText replaces any highlighted text in txtF, or inserts at the caret
        ' when nothing is selected, and the caret ends after the inserted text; every keypad
        ' button below works this way.
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "1"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub bt2_Click(sender As Object, e As EventArgs) Handles bt2.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "2"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub bt3_Click(sender As Object, e As EventArgs) Handles bt3.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "3"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub bt4_Click(sender As Object, e As EventArgs) Handles bt4.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "4"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub bt5_Click(sender As Object, e As EventArgs) Handles bt5.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "5"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub bt6_Click(sender As Object, e As EventArgs) Handles bt6.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "6"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub bt7_Click(sender As Object, e As EventArgs) Handles bt7.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "7"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub bt8_Click(sender As Object, e As EventArgs) Handles bt8.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "8"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub bt9_Click(sender As Object, e As EventArgs) Handles bt9.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "9"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub bt0_Click(sender As Object, e As EventArgs) Handles bt0.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "0"
            idx = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' The comma serves as the decimal separator; the plot handlers turn it into a dot before
    ''' evaluation.
    ''' </summary>
    Private Sub btKom_Click(sender As Object, e As EventArgs) Handles btKom.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = ","
            idx = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Operator keys insert the bare symbol, which VBScript evaluates directly.
    ''' </summary>
    Private Sub btPlus_Click(sender As Object, e As EventArgs) Handles btPlus.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "+"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btMinus_Click(sender As Object, e As EventArgs) Handles btMinus.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "-"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btMal_Click(sender As Object, e As EventArgs) Handles btMal.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "*"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btDurch_Click(sender As Object, e As EventArgs) Handles btDurch.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "/"
            idx = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' The ^ symbol is VBScript's power operator.
    ''' </summary>
    Private Sub btHoch_Click(sender As Object, e As EventArgs) Handles btHoch.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "^"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btKA_Click(sender As Object, e As EventArgs) Handles btKA.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "("
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btKZ_Click(sender As Object, e As EventArgs) Handles btKZ.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = ")"
            idx = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Euler's number is inserted as "(E)", the exact form the plot handlers replace; a bare E
    ''' would be left as it is.
    ''' </summary>
    Private Sub btE_Click(sender As Object, e As EventArgs) Handles btE.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(E)"
            idx = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Pi is inserted as "(PI)", matching the text the plot handlers substitute.
    ''' </summary>
    Private Sub btPi_Click(sender As Object, e As EventArgs) Handles btPI.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(PI)"
            idx = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Function keys insert only the name and an opening parenthesis; the user closes it with the
    ''' ")" key.
    ''' </summary>
    Private Sub btEXP_Click(sender As Object, e As EventArgs) Handles btEXP.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "EXP("
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btSIN_Click(sender As Object, e As EventArgs) Handles btSIN.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SIN("
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btCOS_Click(sender As Object, e As EventArgs) Handles btCOS.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "COS("
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btTAN_Click(sender As Object, e As EventArgs) Handles btTAN.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "TAN("
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btATN_Click(sender As Object, e As EventArgs) Handles btATN.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "ATN("
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btSGN_Click(sender As Object, e As EventArgs) Handles btSGN.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SGN("
            idx = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' INT and FIX differ on negative numbers: INT(-2.5) is -3, FIX(-2.5) is -2.
    ''' </summary>
    Private Sub btINT_Click(sender As Object, e As EventArgs) Handles btINT.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "INT("
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btFIX_Click(sender As Object, e As EventArgs) Handles btFIX.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "FIX("
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btSQR_Click(sender As Object, e As EventArgs) Handles btSQR.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SQR("
            idx = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' LOG is VBScript's natural logarithm, not base 10.
    ''' </summary>
    Private Sub btLOG_Click(sender As Object, e As EventArgs) Handles btLOG.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "LOG("
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btABS_Click(sender As Object, e As EventArgs) Handles btABS.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "ABS("
            idx = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Parameters are inserted as "(A)" and so on, the form the plot handlers test with InStr and
    ''' replace with the value from txtPA.
    ''' </summary>
    Private Sub btVarA_Click(sender As Object, e As EventArgs) Handles btVarA.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(A)"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btVarB_Click(sender As Object, e As EventArgs) Handles btVarB.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(B)"
            idx = Len(.Text)
        End With
    End Sub
    Private Sub btVarC_Click(sender As Object, e As EventArgs) Handles btVarC.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(C)"
            idx = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Like the other parameter keys, this inserts the bracketed placeholder that is filled from
    ''' its parameter box only when a curve is plotted.
    ''' </summary>
    Private Sub btVarD_Click(sender As Object, e As EventArgs) Handles btVarD.Click
        With txtF
            Dim idx As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(D)"
            idx = Len(.Text)
        End With
    End Sub

End Class
