' Plots a typed formula on a drawing label and then computes its integral; the other handlers are
' on-screen keypads for building that formula. Keypad buttons insert digits, operators and tokens
' such as "(X)", "(PI)" or "(A)" into txtF, and double-clicks copy text between txtF and the
' function box txtFKT1. btF1_Click takes the txtFKT1 text and checks it with Formeltest. It then
' replaces the tokens with numbers and evaluates the formula at evenly spaced x values through a
' VBScript ScriptControl. It draws the curve segment by segment and then calls IntegralBerechnen.
Partial Public Class frmIntegral
    Inherits System.Windows.Forms.Form

    Private Sub btF1_Click(sender As System.Object, e As System.EventArgs) Handles btF1.Click


        ' While bolLoad is True the handler returns at once, so nothing is drawn or computed.
        If bolLoad = True Then Exit Sub
        ' Every failing statement from here on is skipped and only recorded in Err; the plotting
        ' loop relies on this to test Err after each Eval.
        On Error Resume Next


        ' The waiting label stays visible during the whole calculation; each later exit path hides
        ' it again.
        lblWarten.Visible = True
        Dim htmlcode As String
        ' status becomes 1 when the integration bounds are reversed; drawing still goes ahead, but
        ' the check near the end then stops before the integral is computed.
        Dim status As Integer = 0
        Dim intervall, ix As Integer
        txtErgebnisIntegral.Text = ""

        ' Example: txtX0 = 3 and txtX1 = 1 shows the message and sets status 1, and the two bound
        ' lines are not drawn.
        If CDbl(txtX0.Text) > CDbl(txtX1.Text) Then
            MsgBox("Die untere Integrationsgrenze ist größer als die obere Integrationsgrenze." & vbNewLine &
                                "Berechnung wird abgebrochen." & vbNewLine & "Funktion wird aber gezeichnet.", MsgBoxStyle.Critical, "Fehler bei den Integrationsgrenzen")
            status = 1
        Else
            Call UntereIntegrationsgrenze_Zeichnen()
            Call ObereIntegrationsgrenze_Zeichnen()
        End If

        ' Parameter checken
        Dim myScript As MSScriptControl.ScriptControl
        ' A new script control is created on each click; its Eval turns each finished expression
        ' string into a number.
        myScript = New MSScriptControl.ScriptControl
        ' The formula is upper-cased so the token searches and replacements below match no matter
        ' how it was typed.
        htmlcode = UCase(txtFKT1.Text)

        myScript.Language = "VBScript"
        ' Only the token with its parentheses counts, so "TAN((X))" does not trigger the check for
        ' A; there is no check for E because "(E)" is the constant e.
        If InStr(1, htmlcode, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbNewLine &
                                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            lblWarten.Visible = False
            Exit Sub
        End If
        If InStr(1, htmlcode, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbNewLine &
                                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            lblWarten.Visible = False
            Exit Sub
        End If

        If InStr(1, htmlcode, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbNewLine &
                                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            lblWarten.Visible = False
            Exit Sub
        End If

        If InStr(1, htmlcode, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbNewLine &
                                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            lblWarten.Visible = False
            Exit Sub
        End If

        If InStr(1, htmlcode, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbNewLine &
                                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            lblWarten.Visible = False
            Exit Sub
        End If

        If InStr(1, htmlcode, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbNewLine &
                                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            lblWarten.Visible = False
            Exit Sub
        End If


        ' With an empty formula the whole drawing block is skipped, but the code still reaches the
        ' status check and IntegralBerechnen.
        If htmlcode = "" Then
        Else
            htmlcode = Replace(htmlcode, ",", ".")

            Dim html1 As String
            html1 = CStr(htmlcode)
            Dim strmXMLVerstaendlich As String
            ' Formeltest checks the expression against Muster; any answer other than "OK" is shown
            ' in lblErgebnis, and the click ends without drawing or integrating.
            strmXMLVerstaendlich = Formeltest(html1, Muster)

            If strmXMLVerstaendlich <> "OK" Then
                lblErgebnis.Text = strmXMLVerstaendlich
                txtFKT1.Focus()
                lblWarten.Visible = False
                Exit Sub

            End If
            htmlcode = MultiplikationszeichenEinfuegen(htmlcode)
            ' The processed, upper-case formula is written back into txtFKT1, so the user sees the
            ' form that is actually evaluated.
            txtFKT1.Text = htmlcode
            htmlcode = Replace(htmlcode, ",", ".")
            ' The constant tokens become numeric literals inside their own parentheses, so Eval
            ' sees plain numbers. PI and E are replaced before the parameters and before X.
            htmlcode = Replace(htmlcode, "(PI)", "(3.14159265358979)")
            htmlcode = Replace(htmlcode, "(E)", "(2.71828182845905)")

            ' Parameter values are pasted verbatim between parentheses; the comma replacement
            ' afterwards turns an entry such as "2,5" into "(2.5)" for VBScript.
            htmlcode = Replace(htmlcode, "(A)", "(" & txtPA.Text & ")")
            htmlcode = Replace(htmlcode, "(B)", "(" & txtPB.Text & ")")
            htmlcode = Replace(htmlcode, "(C)", "(" & txtPC.Text & ")")
            htmlcode = Replace(htmlcode, "(D)", "(" & txtPD.Text & ")")
            htmlcode = Replace(htmlcode, "(F)", "(" & txtPF.Text & ")")
            htmlcode = Replace(htmlcode, "(G)", "(" & txtPG.Text & ")")

            htmlcode = Replace(htmlcode, ",", ".")


            Dim g As Graphics
            Dim myPen As Pen
            ' The curve is drawn straight onto the label's surface, so it is not kept when the
            ' label repaints.
            g = lblBG.CreateGraphics
            myPen = New Pen(Color.Black)
            ' The pen width comes from txtStrich and the colour from the lblF1 swatch.
            myPen.Width = CInt(txtStrich.Text)
            myPen.Color = lblF1.BackColor


            Dim X0, Y0, xneu1, yneu, yneu1, X As Double
            Dim strX As String
            Dim strX1 As String

            ' intervall is the number of segments the x range is divided into.
            intervall = txtIntervall.Text


            ' A zero-width x range would make the loop step zero; the handler frees the drawing
            ' objects and returns, so no integral is computed either.
            If txtIX2.Text - txtIX1.Text = 0 Then
                g.Dispose()
                myPen.Dispose()
                lblWarten.Visible = False
                Exit Sub
            End If

            ' Example: IX1 = -10, IX2 = 10 and intervall = 200 give a step of 0.1 and about 201
            ' sample points, each drawn as a segment to the next.
            For X = txtIX1.Text To txtIX2.Text Step (txtIX2.Text - txtIX1.Text) / intervall
                ' CStr follows the current culture and may give "-9,9"; the replacement makes it
                ' "-9.9" so VBScript reads it as a decimal.
                strX = Replace(CStr(X), ",", ".")
                ' strX1 is the right end of the current segment, one step further; at the last
                ' sample it lies one step beyond IX2.
                strX1 = Replace(CStr(X + (txtIX2.Text - txtIX1.Text) / intervall), ",", ".")

                ' ix = 1 marks that the first function is being evaluated; the error block at
                ' fehlerbehandlung reads this flag.
                ix = 1
                Dim htmlcode1, htmlcode2 As String

                ' Only "(X)" with its parentheses is substituted, which is why btVarX inserts the
                ' variable in that form.
                htmlcode1 = Replace(htmlcode, "(X)", "(" & strX & ")")
                htmlcode2 = Replace(htmlcode, "(X)", "(" & strX1 & ")")
                yneu = myScript.Eval(htmlcode1)
                yneu1 = myScript.Eval(htmlcode2)

                ' A point that cannot be evaluated (error 5, for example SQR of a negative number
                ' or LOG of 0, or a division by zero) makes the loop skip this segment. Err is
                ' cleared at label x.
                If Err.Number <> 0 Then
                    GoTo x
                End If

                ' Only the left point's value is tested, and the interval is open: a value exactly
                ' equal to IY1 or IY2 is not drawn.
                If yneu < txtIY2.Text And yneu > txtIY1.Text Then

                    ' Maps x linearly onto 0..X0max pixels. Example: X = 0, IX1 = -10, IX2 = 10
                    ' and X0max = 400 give 200.
                    X0 = 0 + (X - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max

                    xneu1 = 0 + ((X + (txtIX2.Text - txtIX1.Text) / intervall) - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                    ' Scales y by X0max/(IY2 - IY1) and subtracts it from modMain.Y0, so larger
                    ' values are drawn higher. Example: range -10..10, X0max = 400 gives 20 px per
                    ' unit, and y = 2 with modMain.Y0 = 200 gives row 160.
                    Y0 = modMain.Y0 - yneu * X0max / (txtIY2.Text - txtIY1.Text)
                    ' yneu is reused here to hold the pixel row of the right endpoint, computed
                    ' from yneu1 with the same scale.
                    yneu = modMain.Y0 - yneu1 * X0max / (txtIY2.Text - txtIY1.Text)

                    ' Only the left point's row is checked against 0..X0max; the coordinates are
                    ' rounded by CInt before drawing.
                    If Y0 > 0 And Y0 < X0max Then g.DrawLine(myPen, CInt(X0), CInt(Y0), CInt(xneu1), CInt(yneu))
                End If
x:
                ' The loop jumps to label x after an error and also arrives here normally. In
                ' both cases the flag and Err are reset, so the next sample starts clean.
                ix = 0
                Err.Number = 0

            Next
            g.Dispose()
            myPen.Dispose()
        End If
        ' With reversed bounds the function has been drawn, but the integral is skipped and status
        ' is reset for the next click.
        If status = 1 Then
            status = 0
            lblWarten.Visible = False
            Exit Sub
        End If

        ' IntegralBerechnen runs only after the drawing has finished, and also when the formula
        ' was empty.
        Call IntegralBerechnen()
        lblWarten.Visible = False

        Exit Sub

fehlerbehandlung:
        ' Error 429 means the ActiveX script control could not be created; the message reports
        ' this together with the error number.
        If Err.Number = 429 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbNewLine & Err.Number)
            lblWarten.Visible = False
            Exit Sub
        End If
        ' When ix still marks the first function, the error is reported as belonging to it, and
        ' the flag and Err are reset before returning.
        If ix = 1 Then
            MsgBox("Fehler in der 1. Funktion" & vbNewLine & Err.Number, MsgBoxStyle.Critical)
            ix = 0
            Err.Number = 0
            lblWarten.Visible = False
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Each keypad handler replaces the current selection in txtF with its text, or inserts it at
    ''' the caret when nothing is selected.
    ''' </summary>
    Private Sub bt1_Click(sender As System.Object, e As System.EventArgs) Handles bt1.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "1"
            start = Len(.Text)
        End With
    End Sub
    Private Sub bt2_Click(sender As System.Object, e As System.EventArgs) Handles bt2.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "2"
            start = Len(.Text)
        End With
    End Sub
    Private Sub bt3_Click(sender As System.Object, e As System.EventArgs) Handles bt3.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "3"
            start = Len(.Text)
        End With
    End Sub
    Private Sub bt4_Click(sender As System.Object, e As System.EventArgs) Handles bt4.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "4"
            start = Len(.Text)
        End With
    End Sub
    Private Sub bt5_Click(sender As System.Object, e As System.EventArgs) Handles bt5.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "5"
            start = Len(.Text)
        End With
    End Sub
    Private Sub bt6_Click(sender As System.Object, e As System.EventArgs) Handles bt6.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "6"
            start = Len(.Text)
        End With
    End Sub
    Private Sub bt7_Click(sender As System.Object, e As System.EventArgs) Handles bt7.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "7"
            start = Len(.Text)
        End With
    End Sub
    Private Sub bt8_Click(sender As System.Object, e As System.EventArgs) Handles bt8.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "8"
            start = Len(.Text)
        End With
    End Sub
    Private Sub bt9_Click(sender As System.Object, e As System.EventArgs) Handles bt9.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "9"
            start = Len(.Text)
        End With
    End Sub
    Private Sub bt0_Click(sender As System.Object, e As System.EventArgs) Handles bt0.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "0"
            start = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' The comma serves as the decimal separator at input; btF1_Click later converts it to a dot
    ''' before evaluation.
    ''' </summary>
    Private Sub btKom_Click(sender As System.Object, e As System.EventArgs) Handles btKom.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = ","
            start = Len(.Text)
        End With
    End Sub
    Private Sub btPlus_Click(sender As System.Object, e As System.EventArgs) Handles btPlus.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "+"
            start = Len(.Text)
        End With
    End Sub
    Private Sub btMinus_Click(sender As System.Object, e As System.EventArgs) Handles btMinus.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "-"
            start = Len(.Text)
        End With
    End Sub
    Private Sub btMal_Click(sender As System.Object, e As System.EventArgs) Handles btMal.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "*"
            start = Len(.Text)
        End With
    End Sub
    Private Sub btDurch_Click(sender As System.Object, e As System.EventArgs) Handles btDurch.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "/"
            start = Len(.Text)
        End With
    End Sub
    Private Sub btHoch_Click(sender As System.Object, e As System.EventArgs) Handles btHoch.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "^"
            start = Len(.Text)
        End With
    End Sub
    Private Sub btKA_Click(sender As System.Object, e As System.EventArgs) Handles btKA.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "("
            start = Len(.Text)
        End With
    End Sub
    Private Sub btKZ_Click(sender As System.Object, e As System.EventArgs) Handles btKZ.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = ")"
            start = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Inserts e as the token "(E)"; the parentheses are part of the token that btF1_Click replaces
    ''' with the numeric value.
    ''' </summary>
    Private Sub btE_Click(sender As System.Object, e As System.EventArgs) Handles btE.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "(E)"
            start = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' "(PI)" is matched with its parentheses in btF1_Click and replaced by the value of pi.
    ''' </summary>
    Private Sub btPi_Click(sender As System.Object, e As System.EventArgs) Handles btPI.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "(PI)"
            start = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Function names are inserted in upper case with an opening parenthesis; the user closes it
    ''' with the ")" key.
    ''' </summary>
    Private Sub btEXP_Click(sender As System.Object, e As System.EventArgs) Handles btEXP.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "EXP("
            start = Len(.Text)
        End With
    End Sub
    Private Sub btSIN_Click(sender As System.Object, e As System.EventArgs) Handles btSIN.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "SIN("
            start = Len(.Text)
        End With
    End Sub
    Private Sub btCOS_Click(sender As System.Object, e As System.EventArgs) Handles btCOS.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "COS("
            start = Len(.Text)
        End With
    End Sub
    Private Sub btTAN_Click(sender As System.Object, e As System.EventArgs) Handles btTAN.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "TAN("
            start = Len(.Text)
        End With
    End Sub
    Private Sub btATN_Click(sender As System.Object, e As System.EventArgs) Handles btATN.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "ATN("
            start = Len(.Text)
        End With
    End Sub
    Private Sub btSGN_Click(sender As System.Object, e As System.EventArgs) Handles btSGN.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "SGN("
            start = Len(.Text)
        End With
    End Sub
    Private Sub btINT_Click(sender As System.Object, e As System.EventArgs) Handles btINT.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "INT("
            start = Len(.Text)
        End With
    End Sub
    Private Sub btFIX_Click(sender As System.Object, e As System.EventArgs) Handles btFIX.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "FIX("
            start = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' SQR and LOG fail for invalid arguments during plotting; the plotting loop skips those points
    ''' rather than stopping.
    ''' </summary>
    Private Sub btSQR_Click(sender As System.Object, e As System.EventArgs) Handles btSQR.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "SQR("
            start = Len(.Text)
        End With
    End Sub
    Private Sub btLOG_Click(sender As System.Object, e As System.EventArgs) Handles btLOG.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "LOG("
            start = Len(.Text)
        End With
    End Sub
    Private Sub btABS_Click(sender As System.Object, e As System.EventArgs) Handles btABS.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "ABS("
            start = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Inserting "(A)" makes btF1_Click require a value in txtPA and substitute it into the
    ''' formula; B, C, D, F and G work the same way with their own boxes.
    ''' </summary>
    Private Sub btVarA_Click(sender As System.Object, e As System.EventArgs) Handles btVarA.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "(A)"
            start = Len(.Text)
        End With
    End Sub
    Private Sub btVarB_Click(sender As System.Object, e As System.EventArgs) Handles btVarB.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "(B)"
            start = Len(.Text)
        End With
    End Sub
    Private Sub btVarC_Click(sender As System.Object, e As System.EventArgs) Handles btVarC.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "(C)"
            start = Len(.Text)
        End With
    End Sub
    Private Sub btVarD_Click(sender As System.Object, e As System.EventArgs) Handles btVarD.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "(D)"
            start = Len(.Text)
        End With
    End Sub
    Private Sub btVarF_Click(sender As System.Object, e As System.EventArgs) Handles btVarF.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "(F)"
            start = Len(.Text)
        End With
    End Sub
    Private Sub btVarG_Click(sender As System.Object, e As System.EventArgs) Handles btVarG.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "(G)"
            start = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' "(X)" is the variable that btF1_Click replaces with each sample value.
    ''' </summary>
    Private Sub btVarX_Click(sender As System.Object, e As System.EventArgs) Handles btVarX.Click
        Dim start As Integer
        With txtF
            start = .SelectionStart + .SelectionLength
            .SelectedText = "(X)"
            start = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Removes the last character regardless of where the caret is, then puts the caret at the end;
    ''' on empty text only the caret is set.
    ''' </summary>
    Private Sub btBS_Click(sender As System.Object, e As System.EventArgs) Handles btBS.Click
        If txtF.Text <> "" Then
            txtF.Text = Mid(txtF.Text, 1, Len(txtF.Text) - 1)
        End If
        txtF.SelectionStart = Len(txtF.Text)
    End Sub
    ''' <summary>
    ''' Clears the keypad entry and any formula error message shown in lblErgebnis.
    ''' </summary>
    Private Sub btC_Click(sender As System.Object, e As System.EventArgs) Handles btC.Click
        txtF.Text = ""
        lblErgebnis.Text = ""
    End Sub


    ''' <summary>
    ''' Each typed character is passed by its code to InputVBScript, and the returned code replaces
    ''' it, so the box holds only what that mapping allows.
    ''' </summary>
    Private Sub txtF_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtF.KeyPress
        Dim taste As Integer
        Dim wert As Integer
        taste = Asc(e.KeyChar)

        wert = InputVBScript(taste)
        e.KeyChar = Chr(wert)
    End Sub
    ''' <summary>
    ''' Double-clicking the keypad entry copies it into the function box that btF1_Click evaluates.
    ''' </summary>
    Private Sub txtF_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtF.DoubleClick
        txtFKT1.Text = txtF.Text
    End Sub
    Private Sub txtFKT1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT1.KeyPress
        Dim taste As Integer
        Dim wert As Integer
        taste = Asc(e.KeyChar)

        wert = InputVBScript(taste)
        e.KeyChar = Chr(wert)
    End Sub
    ''' <summary>
    ''' The reverse copy moves the selection to the end of txtF, so further keypad input is
    ''' appended.
    ''' </summary>
    Private Sub txtFKT1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtFKT1.DoubleClick
        txtF.Text = txtFKT1.Text
        txtF.Select(Len(txtF.Text), 1)
    End Sub
    ''' <summary>
    ''' Clears the function and its integral result, but not the curve already drawn.
    ''' </summary>
    Private Sub btCF1_Click(sender As System.Object, e As System.EventArgs) Handles btCF1.Click
        txtFKT1.Text = ""
        txtErgebnisIntegral.Text = ""
    End Sub
    ''' <summary>
    ''' These digit buttons write through NebentastaturSchreibenIntegral rather than straight into
    ''' txtF.
    ''' </summary>
    Private Sub bt11_Click(sender As System.Object, e As System.EventArgs) Handles bt11.Click
        Call NebentastaturSchreibenIntegral("1")
    End Sub
    Private Sub bt22_Click(sender As System.Object, e As System.EventArgs) Handles bt22.Click
        Call NebentastaturSchreibenIntegral("2")
    End Sub
    Private Sub bt33_Click(sender As System.Object, e As System.EventArgs) Handles bt33.Click
        Call NebentastaturSchreibenIntegral("3")
    End Sub
    Private Sub bt44_Click(sender As System.Object, e As System.EventArgs) Handles bt44.Click
        Call NebentastaturSchreibenIntegral("4")
    End Sub
    Private Sub bt55_Click(sender As System.Object, e As System.EventArgs) Handles bt55.Click
        Call NebentastaturSchreibenIntegral("5")
    End Sub
    Private Sub bt66_Click(sender As System.Object, e As System.EventArgs) Handles bt66.Click
        Call NebentastaturSchreibenIntegral("6")
    End Sub
    Private Sub bt77_Click(sender As System.Object, e As System.EventArgs) Handles bt77.Click
        Call NebentastaturSchreibenIntegral("7")
    End Sub
    Private Sub bt88_Click(sender As System.Object, e As System.EventArgs) Handles bt88.Click
        Call NebentastaturSchreibenIntegral("8")
    End Sub
    Private Sub bt99_Click(sender As System.Object, e As System.EventArgs) Handles bt99.Click
        Call NebentastaturSchreibenIntegral("9")
    End Sub
    Private Sub bt00_Click(sender As System.Object, e As System.EventArgs) Handles bt00.Click
        Call NebentastaturSchreibenIntegral("0")
    End Sub
    ''' <summary>
    ''' These buttons pass computed Double values instead of digit strings; for example, Math.PI / 2
    ''' is about 1.5708 and Math.E * 2 is about 5.4366.
    ''' </summary>
    Private Sub btEE_Click(sender As System.Object, e As System.EventArgs) Handles btEE.Click
        Call NebentastaturSchreibenIntegral(Math.E)
    End Sub
    Private Sub bt2E_Click(sender As System.Object, e As System.EventArgs) Handles bt2E.Click
        Call NebentastaturSchreibenIntegral(Math.E * 2)
    End Sub
    Private Sub bt2PI_Click(sender As System.Object, e As System.EventArgs) Handles bt2Pi.Click
        Call NebentastaturSchreibenIntegral(Math.PI * 2)
    End Sub
    Private Sub btPIPI_Click(sender As System.Object, e As System.EventArgs) Handles btPiPi.Click
        Call NebentastaturSchreibenIntegral(Math.PI)
    End Sub
    Private Sub btPId2_Click(sender As System.Object, e As System.EventArgs) Handles btPid2.Click
        Call NebentastaturSchreibenIntegral(Math.PI / 2)
    End Sub
    Private Sub btPId3_Click(sender As System.Object, e As System.EventArgs) Handles btPid3.Click
        Call NebentastaturSchreibenIntegral(Math.PI / 3)
    End Sub
    Private Sub btPId4_Click(sender As System.Object, e As System.EventArgs) Handles btPid4.Click
        Call NebentastaturSchreibenIntegral(Math.PI / 4)
    End Sub
    Private Sub btPId6_Click(sender As System.Object, e As System.EventArgs) Handles btPid6.Click
        Call NebentastaturSchreibenIntegral(Math.PI / 6)
    End Sub
End Class
