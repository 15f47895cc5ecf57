' Evaluates user formulas through a VBScript ScriptControl, draws the first function onto lblBG,
' and turns clicks on lblBG back into axis values. Both directions of the pixel mapping use 429
' pixel steps per axis. Each axis is either linear or logarithmic over one, two or three decades,
' as set by bXlog/bYlog and the bounds dXmin, dXmax, dYmin and dYmax. A formula always passes the
' same chain: empty-parameter check, comma-to-point conversion, Formeltest,
' MultiplikationszeichenEinfuegen, text substitution of constants, parameters and X, then Eval.
' The shared flag bolRefresh keeps the selection handlers from re-entering each other.
Option Explicit On
Imports System.Math

Partial Public Class frmLogarithmus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints the form and lets pending messages run before XLinien and YLinien draw, so a paint
    ''' still waiting in the queue does not cover their output. Any error in either call is
    ''' swallowed by jumping to the exit label.
    ''' </summary>
    Private Sub XYEin()

        On Error GoTo XYEin_Err

        Me.Refresh()
        Application.DoEvents()

        XLinien()
        YLinien()

XYEin_End:
        Exit Sub

XYEin_Err:

        Resume XYEin_End
    End Sub

    ''' <summary>
    ''' Only repaints. Lines drawn earlier through CreateGraphics are not kept by Windows Forms, so
    ''' this repaint wipes such drawing from child controls like lblBG.
    ''' </summary>
    Private Sub XYAus()
        Me.Refresh()
        Application.DoEvents()
    End Sub

    Private Sub txtIX1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles txtIX1.SelectedIndexChanged
        ' bolRefresh stays True across both btHilfslinien_Click calls, so any SelectedIndexChanged
        ' they trigger on these controls returns at once instead of recursing. The three handlers
        ' below repeat the same guard.
        If bolRefresh Then Exit Sub
        bolRefresh = True

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub

    Private Sub txtIY1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles txtIY1.SelectedIndexChanged
        If bolRefresh Then Exit Sub
        bolRefresh = True

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub

    Private Sub txtXA_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtXA.KeyPress
        ' Every typed key is overwritten with an empty character. The value therefore changes only
        ' by picking an entry, which raises the guarded SelectedIndexChanged handler.
        e.KeyChar = ""
    End Sub

    Private Sub txtYA_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtYA.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub txtXA_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles txtXA.SelectedIndexChanged
        If bolRefresh Then Exit Sub
        bolRefresh = True

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub

    Private Sub txtYA_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles txtYA.SelectedIndexChanged
        If bolRefresh Then Exit Sub
        bolRefresh = True

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub

    Private Sub txtIX1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtIX1.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub txtIY1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtIY1.KeyPress
        e.KeyChar = ""
    End Sub

    ''' <summary>
    ''' Makes the same double btHilfslinien_Click call as the selection handlers but without the
    ''' bolRefresh guard. It then clears the coordinate readout that lblBG_MouseDown fills.
    ''' </summary>
    Private Sub btCFkt_Click(sender As Object, e As System.EventArgs) Handles btCFkt.Click
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        lblPo.Text = ""
    End Sub

    ''' <summary>
    ''' Converts a left click on lblBG into axis coordinates for lblPo. Because lblPo is cleared
    ''' first and written only at the end, any error leaves it empty.
    ''' </summary>
    Private Sub lblBG_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblBG.MouseDown
        On Error GoTo lblBG_MouseDown_Err

        Dim sngX1 As Double
        Dim sngY1 As Double
        Dim sXX As Double
        Dim sYY As Double

        lblPo.Text = ""

        If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub

        sXX = e.X
        sYY = e.Y
        If bXlog = 0 Then
            ' Linear X is the pixel offset times span/429. For example, span 10 and a click at
            ' pixel 214.5 give 5.
            sngX1 = sXX * (dXmax - dXmin) / 429
            ' Format returns a string that is converted back to Double, so this rounds to fewer
            ' decimals as the span grows. A span above 1000 matches no case and stays unrounded.
            Select Case dXmax - dXmin
                Case Is <= 1
                    sngX1 = Format(sngX1, "0.000")
                Case Is <= 20
                    sngX1 = Format(sngX1, "0.00")
                Case Is <= 100
                    sngX1 = Format(sngX1, "0.0")
                Case Is <= 1000
                    sngX1 = Format(sngX1, "0")
            End Select
        End If

        If bXlog = 1 Then
            ' Log X spreads one, two or three decades over 429 pixels, so a decade is 429, 214.5
            ' or 143 pixels wide and the value is dXmin times 10 to the power pixel/decade width.
            ' For example, bounds 1 to 100 and a click at 214.5 give 1·10^1 = 10. Bounds are
            ' compared exactly, so a pair not listed leaves sngX1 at 0.
            If dXmin = 0.001 And dXmax = 0.01 Then sngX1 = 0.001 * (10 ^ (sXX / 429))
            If dXmin = 0.01 And dXmax = 0.1 Then sngX1 = 0.01 * (10 ^ (sXX / 429))
            If dXmin = 0.1 And dXmax = 1 Then sngX1 = 0.1 * (10 ^ (sXX / 429))
            If dXmin = 1 And dXmax = 10 Then sngX1 = 1 * (10 ^ (sXX / 429))
            If dXmin = 10 And dXmax = 100 Then sngX1 = 10 * (10 ^ (sXX / 429))
            If dXmin = 100 And dXmax = 1000 Then sngX1 = 100 * (10 ^ (sXX / 429))
            If dXmin = 0.001 And dXmax = 0.1 Then sngX1 = 0.001 * (10 ^ (sXX / 214.5))
            If dXmin = 0.01 And dXmax = 1 Then sngX1 = 0.01 * (10 ^ (sXX / 214.5))
            If dXmin = 0.1 And dXmax = 10 Then sngX1 = 0.1 * (10 ^ (sXX / 214.5))
            If dXmin = 1 And dXmax = 100 Then sngX1 = 1 * (10 ^ (sXX / 214.5))
            If dXmin = 10 And dXmax = 1000 Then sngX1 = 10 * (10 ^ (sXX / 214.5))
            If dXmin = 0.001 And dXmax = 1 Then sngX1 = 0.001 * (10 ^ (sXX / 143))
            If dXmin = 0.01 And dXmax = 10 Then sngX1 = 0.01 * (10 ^ (sXX / 143))
            If dXmin = 0.1 And dXmax = 100 Then sngX1 = 0.1 * (10 ^ (sXX / 143))
            If dXmin = 1 And dXmax = 1000 Then sngX1 = 1 * (10 ^ (sXX / 143))

            ' Rounding follows the lower bound: four decimals up to 0.01, then three, two and one.
            ' A dXmin above 10 is not rounded.
            Select Case dXmin
                Case Is <= 0.01
                    sngX1 = Format(sngX1, "0.0000")
                Case Is <= 0.1
                    sngX1 = Format(sngX1, "0.000")
                Case Is <= 1
                    sngX1 = Format(sngX1, "0.00")
                Case Is <= 10
                    sngX1 = Format(sngX1, "0.0")
            End Select
        End If



        If bYlog = 0 Then
            ' Pixel rows grow downward, so row 0 is dYmax and row 429 is dYmin. With 0 to 10, row
            ' 107.25 gives 10 − 2.5 = 7.5.
            sngY1 = dYmax - sYY * (dYmax - dYmin) / 429
            ' Same rounding ladder as X, except the last case reaches 1100.
            Select Case dYmax - dYmin
                Case Is <= 1
                    sngY1 = Format(sngY1, "0.000")
                Case Is <= 20
                    sngY1 = Format(sngY1, "0.00")
                Case Is <= 100
                    sngY1 = Format(sngY1, "0.0")
                Case Is <= 1100
                    sngY1 = Format(sngY1, "0")
            End Select
        End If

        If bYlog = 1 Then
            ' Every log Y line has the form (dYmax/10)·10^(1 − row/decade width), which gives
            ' dYmax at row 0 and dYmin at row 429. For example, 0.001 to 1 (three decades, 143
            ' pixels each) at row 143 gives 0.1·10^0 = 0.1. An unlisted bound pair leaves sngY1 at
            ' 0.
            If dYmin = 0.001 And dYmax = 0.01 Then sngY1 = 0.001 * (10 ^ (1 - sYY / 429))
            If dYmin = 0.01 And dYmax = 0.1 Then sngY1 = 0.01 * (10 ^ (1 - sYY / 429))
            If dYmin = 0.1 And dYmax = 1 Then sngY1 = 0.1 * (10 ^ (1 - sYY / 429))
            If dYmin = 1 And dYmax = 10 Then sngY1 = 1 * (10 ^ (1 - sYY / 429))
            If dYmin = 10 And dYmax = 100 Then sngY1 = 10 * (10 ^ (1 - sYY / 429))
            If dYmin = 100 And dYmax = 1000 Then sngY1 = 100 * (10 ^ (1 - sYY / 429))
            If dYmin = 0.001 And dYmax = 0.1 Then sngY1 = 0.01 * (10 ^ (1 - sYY / 214.5))
            If dYmin = 0.01 And dYmax = 1 Then sngY1 = 0.1 * (10 ^ (1 - sYY / 214.5))
            If dYmin = 0.1 And dYmax = 10 Then sngY1 = 1 * (10 ^ (1 - sYY / 214.5))
            If dYmin = 1 And dYmax = 100 Then sngY1 = 10 * (10 ^ (1 - sYY / 214.5))
            If dYmin = 10 And dYmax = 1000 Then sngY1 = 100 * (10 ^ (1 - sYY / 214.5))
            If dYmin = 0.001 And dYmax = 1 Then sngY1 = 0.1 * (10 ^ (1 - sYY / 143))
            If dYmin = 0.01 And dYmax = 10 Then sngY1 = 1 * (10 ^ (1 - sYY / 143))
            If dYmin = 0.1 And dYmax = 100 Then sngY1 = 10 * (10 ^ (1 - sYY / 143))
            If dYmin = 1 And dYmax = 1000 Then sngY1 = 100 * (10 ^ (1 - sYY / 143))

            Select Case dYmin
                Case Is <= 0.01
                    sngY1 = Format(sngY1, "0.0000")
                Case Is <= 0.1
                    sngY1 = Format(sngY1, "0.000")
                Case Is <= 1
                    sngY1 = Format(sngY1, "0.00")
                Case Is <= 10
                    sngY1 = Format(sngY1, "0.0")
            End Select
        End If

        ' The numbers are turned into text by concatenation, so the decimal separator follows the
        ' system's regional settings.
        lblPo.Text = "Po( " & sngX1 & " ; " & sngY1 & " )"

lblBG_MouseDown_End:
        Exit Sub

lblBG_MouseDown_Err:

        Resume lblBG_MouseDown_End
    End Sub

    ''' <summary>
    ''' Evaluates the free formula in txtF once, with X taken from txtX, and writes the result or an
    ''' error text to lblErgebnis.
    ''' </summary>
    Private Sub btGleich_Click(sender As Object, e As System.EventArgs) Handles btGleich.Click
        'Komplettingleichung ausrechnen
        On Error GoTo Kalkulieren_Err

        Dim strEingabe As String
        Dim strEingabePruefung As String
        Dim uMobj As New MSScriptControl.ScriptControl

        uMobj.Language = "VBScript"
        ' Upper-casing makes the placeholder checks and replacements below case-insensitive for
        ' the user's input.
        strEingabe = UCase(txtF.Text)

        ' An empty box would be substituted as empty parentheses, so the formula is rejected
        ' before any box is rewritten. E needs no box because it is replaced by a constant.
        If InStr(1, strEingabe, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, strEingabe, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, strEingabe, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, strEingabe, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, strEingabe, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, strEingabe, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Commas become points because VBScript accepts only a point as decimal separator. The
        ' parameter boxes and txtX get the same treatment below and are rewritten in place, so the
        ' user sees the converted text.
        strEingabe = Replace(strEingabe, ",", ".")

        strEingabePruefung = strEingabe

        Dim strMeldung As String
        ' Passing the separate variable strEingabePruefung keeps strEingabe unchanged even if
        ' Formeltest takes its argument ByRef. Any result other than "OK" is shown as the message.
        strMeldung = Formeltest(strEingabePruefung, Muster)

        If strMeldung <> "OK" Then lblErgebnis.Text = strMeldung : txtF.Focus() : Exit Sub

        strEingabe = MultiplikationszeichenEinfuegen(strEingabe)
        txtPA.Text = Replace(txtPA.Text, ",", ".")
        txtPB.Text = Replace(txtPB.Text, ",", ".")
        txtPC.Text = Replace(txtPC.Text, ",", ".")
        txtPD.Text = Replace(txtPD.Text, ",", ".")
        txtPF.Text = Replace(txtPF.Text, ",", ".")
        txtPG.Text = Replace(txtPG.Text, ",", ".")

        txtX.Text = Replace(txtX.Text, ",", ".")

        ' Constants are replaced before parameters. Each placeholder matches only together with
        ' its parentheses, so letters inside a longer word such as EXP are left alone. Each value
        ' is wrapped in parentheses, so a negative parameter like -2 keeps its sign under powers
        ' and products.
        strEingabe = Replace(strEingabe, "(PI)", "(3.14159265358979)")
        strEingabe = Replace(strEingabe, "(E)", "(2.71828182845905)")
        strEingabe = Replace(strEingabe, "(A)", "(" & txtPA.Text & ")")
        strEingabe = Replace(strEingabe, "(B)", "(" & txtPB.Text & ")")
        strEingabe = Replace(strEingabe, "(C)", "(" & txtPC.Text & ")")
        strEingabe = Replace(strEingabe, "(D)", "(" & txtPD.Text & ")")
        strEingabe = Replace(strEingabe, "(F)", "(" & txtPF.Text & ")")
        strEingabe = Replace(strEingabe, "(G)", "(" & txtPG.Text & ")")
        strEingabe = Replace(strEingabe, "(X)", "(" & txtX.Text & ")")

        ' This message appears for an empty formula only if Formeltest returned OK for it, since
        ' the replacements above never empty a non-empty string.
        If strEingabe = "" Then
            lblErgebnis.Text = "Eingabefeld ist leer"
            Exit Sub
        End If


        ' Eval runs the substituted text as a VBScript expression. CStr then formats the result
        ' using the regional settings.
        lblErgebnis.Text = CStr(uMobj.Eval(strEingabe))

        txtF.Focus()

Kalkulieren_End:
        Exit Sub

Kalkulieren_Err:

        ' Error 429 is taken as a sign that the script control could not be created. Every other
        ' error shows "ERROR" in the result box.
        If Err.Number = 429 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & CStr(Err.Number))
        Else
            lblErgebnis.Text = "ERROR"
            txtF.Focus()
        End If

        Resume Kalkulieren_End
    End Sub

    ''' <summary>
    ''' Plots each function row whose text box is filled, in order 1 to 6, by calling that row's
    ''' click handler.
    ''' </summary>
    Private Sub btAlleZ_Click(sender As Object, e As System.EventArgs) Handles btAlleZ.Click
        If txtFKT1.Text <> "" Then btF1_Click(sender, e)
        If txtFKT2.Text <> "" Then btF2_Click(sender, e)
        If txtFKT3.Text <> "" Then btF3_Click(sender, e)
        If txtFKT4.Text <> "" Then btF4_Click(sender, e)
        If txtFKT5.Text <> "" Then btF5_Click(sender, e)
        If txtFKT6.Text <> "" Then btF6_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Draws the function in txtFKT1 onto lblBG as 429 short segments, one per pixel column, with
    ''' the width from txtStrich and lblF1's background color. Under Resume Next, evaluation errors
    ''' are handled column by column.
    ''' </summary>
    Private Sub btF1_Click(sender As Object, e As System.EventArgs) Handles btF1.Click
        On Error Resume Next

        Dim y1, y2, ffn1, ffn2 As String
        Dim x1, x2 As Double
        Dim zz As Integer

        Dim i, IX, IY As Integer
        Dim strEingabePruefung As String
        Dim POne As Double
        Dim PTwo As Double
        Dim sYL As Double
        Dim eYL As Double

        Dim uMobj As New MSScriptControl.ScriptControl
        Dim gr As System.Drawing.Graphics
        Dim pen2 As System.Drawing.Pen

        ' dXmin, dXmax, dYmin, dYmax and the log flags are read only after this call.
        XminXmaxYminYmax()

        strEingabePruefung = UCase(txtFKT1.Text)
        uMobj.Language = "VBScript"

        If InStr(1, strEingabePruefung, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, strEingabePruefung, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, strEingabePruefung, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, strEingabePruefung, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, strEingabePruefung, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, strEingabePruefung, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If strEingabePruefung <> "" Then

            strEingabePruefung = Replace(strEingabePruefung, ",", ".")

            ffn1 = strEingabePruefung

            Dim strMeldung As String
            strMeldung = Formeltest(ffn1, Muster)

            If strMeldung <> "OK" Then
                lblErgebnis.Text = strMeldung
                txtFKT1.Focus()
                Exit Sub
            End If

            strEingabePruefung = MultiplikationszeichenEinfuegen(strEingabePruefung)
            ' The normalized formula, upper-cased with points and inserted multiplication signs,
            ' is written back to txtFKT1, so later plots start from this form.
            txtFKT1.Text = strEingabePruefung


            strEingabePruefung = Replace(strEingabePruefung, ",", ".")

            strEingabePruefung = Replace(strEingabePruefung, "(PI)", "(3.14159265358979)")
            strEingabePruefung = Replace(strEingabePruefung, "(E)", "(2.71828182845905)")
            strEingabePruefung = Replace(strEingabePruefung, "(A)", "(" & txtPA.Text & ")")
            strEingabePruefung = Replace(strEingabePruefung, "(B)", "(" & txtPB.Text & ")")
            strEingabePruefung = Replace(strEingabePruefung, "(C)", "(" & txtPC.Text & ")")
            strEingabePruefung = Replace(strEingabePruefung, "(D)", "(" & txtPD.Text & ")")
            strEingabePruefung = Replace(strEingabePruefung, "(F)", "(" & txtPF.Text & ")")
            strEingabePruefung = Replace(strEingabePruefung, "(G)", "(" & txtPG.Text & ")")
            strEingabePruefung = Replace(strEingabePruefung, ",", ".")

            lblWarten.Visible = True

            ' CreateGraphics draws directly onto the label and nothing is stored, so a later
            ' repaint of lblBG erases the curve.
            gr = lblBG.CreateGraphics
            pen2 = New System.Drawing.Pen(Color.Black)
            pen2.Width = CInt(txtStrich.Text)
            pen2.Color = lblF1.BackColor

            ' IX and IY hold the number of decades (1, 2 or 3) taken from the bound ratio. They
            ' set the pixels per decade as 429/IX, so ratio 100 gives 214.5.
            If bXlog = 1 Then
                Select Case (dXmax / dXmin)
                    Case 10
                        IX = 1
                    Case 100
                        IX = 2
                    Case 1000
                        IX = 3
                End Select
            End If

            If bYlog = 1 Then
                Select Case (dYmax / dYmin)
                    Case 10
                        IY = 1
                    Case 100
                        IY = 2
                    Case 1000
                        IY = 3
                End Select
            End If

            ' Column i draws from x(i) to x(i+1), so the 429 columns cover pixels 0 to 429.
            For i = 0 To 428
                If bXlog = 0 Then
                    x1 = i * (dXmax - dXmin) / 429
                    x2 = (i + 1) * (dXmax - dXmin) / 429
                End If

                If bXlog = 1 Then
                    ' x = dXmin·10^(i·IX/429). With 1 to 100 (IX = 2), column 214 gives about 9.95
                    ' and the end of column 428 reaches 100.
                    x1 = dXmin * (10 ^ (i / (429 / IX)))
                    x2 = dXmin * (10 ^ ((i + 1) / (429 / IX)))
                End If

                ' ToString follows the regional settings, so a German system yields a decimal
                ' comma that must become a point before VBScript sees the value.
                y1 = x1.ToString
                y2 = x2.ToString

                y1 = Replace(y1, ",", ".")
                y2 = Replace(y2, ",", ".")

                ' zz is 1 only while this column is being evaluated. F1_Err uses it to report a
                ' function error only for errors raised in this step.
                zz = 1
                ffn1 = Replace(strEingabePruefung, "(X)", "(" & y1 & ")")
                ffn2 = Replace(strEingabePruefung, "(X)", "(" & y2 & ")")
                POne = uMobj.Eval(ffn1)
                PTwo = uMobj.Eval(ffn2)
                ' Error 5 skips the segment and leaves a gap in the curve. Any other error
                ' activates F1_Err and re-raises the same number there, which ends the loop.
                If Err.Number <> 0 And Err.Number <> 5 Then
                    On Error GoTo F1_Err
                    Err.Raise(Err.Number)
                End If

                If Err.Number = 5 Then
                    'Parameter nicht näher bestimmt
                Else
                    ' Only the start point is tested against the Y bounds, so a segment whose end
                    ' leaves the range is still drawn toward that end.
                    If POne <= dYmax And POne >= dYmin Then

                        If bYlog = 0 Then
                            ' dYmin maps to row 429 and dYmax to row 0. With 0 to 10, the value
                            ' 2.5 lands at 429 − 107.25 = 321.75.
                            sYL = 429 - 429 * (POne - dYmin) / (dYmax - dYmin)
                            eYL = 429 - 429 * (PTwo - dYmin) / (dYmax - dYmin)
                        End If

                        If bYlog = 1 Then
                            ' −0.43429·ln(v) equals −log10(v), so the row is 429 minus the decades
                            ' above dYmin times 429/IY. With dYmin 1 and IY 2, the value 10 lands
                            ' at row 214.5.
                            sYL = 429 + 429 / IY * (-0.43429 * Math.Log(POne / dYmin))
                            eYL = 429 + 429 / IY * (-0.43429 * Math.Log(PTwo / dYmin))
                        End If

                        gr.DrawLine(pen2, i, CSng(sYL), i + 1, CSng(eYL))
                    End If
                End If

                ' Clearing zz and the error number keeps an error in one column from being read as
                ' an error in the next.
                zz = 0
                Err.Number = 0
            Next i

        End If

        lblWarten.Visible = False

F1_End:
        ' F1_Err resumes here as well, so the pen and graphics are released after a reported
        ' function error too.
        If pen2 IsNot Nothing Then pen2.Dispose()
        If gr IsNot Nothing Then gr.Dispose()
        Exit Sub

F1_Err:

        If Err.Number = 429 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & CStr(Err.Number))
            lblWarten.Visible = False
            Exit Sub
        End If

        ' The numbered message appears only for an error raised during evaluation. The flag and
        ' error number are cleared afterwards.
        If zz = 1 Then
            MsgBox("Fehler in der 1. Funktion" & vbCrLf & CStr(Err.Number), MsgBoxStyle.Critical)
            zz = 0
            Err.Number = 0
        End If

        lblWarten.Visible = False
        Resume F1_End
    End Sub
End Class
