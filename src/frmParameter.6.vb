' Draws a parametric curve from two formulas, x(T) and y(T), and provides an on-screen keypad for
' typing formulas. The plot handler upper-cases both formulas, checks that every parameter they
' use has a value, and replaces the tokens (A)…(G), (PI) and (E) with numbers. It then steps T
' across a range, evaluates each formula as VBScript through an MSScriptControl.ScriptControl, and
' draws one line segment per step on lblBG. The scaling uses the shared values X0max and Y0
' together with the axis bounds in txtIX1/txtIX2/txtIY1/txtIY2. The keypad handlers insert text at
' the caret of txtF. The digit and comma keys instead go to NebentastaturSchreibenP when one of
' the parameter radio buttons rbA…rbG is checked.
Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plots the fourth function as a chain of short segments. Each segment runs from (x(T), y(T))
    ''' to (x(T+step), y(T+step)), so every step makes four Eval calls. Each endpoint is therefore
    ''' evaluated twice, once as the end of one segment and once as the start of the next.
    ''' </summary>
    Private Sub btFKT4p_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btFKT4p.Click
        Dim s1, s2, t As Double
        Dim Fkt4x, Fkt4y, Fkt4xVBS, Fkt4yVBS, Fkt4xTVBS, Fkt4yTVBS As String
        Dim SC As MSScriptControl.ScriptControl
        Dim erg1, erg2, erg3, erg4 As Double
        Dim Fehler1 As Integer
        Dim Fehler2 As Integer
        Dim g As Graphics
        Dim i As Integer
        Dim SP As Pen
        Dim x4, x42, y42, x43, y43 As Double

        ' Every failing statement falls through to the next line. Errors are found only through
        ' the Err.Number checks after each Eval and after the coordinate mapping. Without this, a
        ' single bad sample such as SQR(-1) would throw out of the handler.
        On Error Resume Next
        SC = New MSScriptControl.ScriptControl
        ' Upper-casing makes the token checks and replacements case-insensitive, so "(a)" and
        ' "sin(t)" become "(A)" and "SIN(T)".
        Fkt4x = UCase(txtFkt4xp.Text)
        Fkt4y = UCase(txtFkt4yp.Text)

        SC.Language = "VBScript"

        ' Each of the six parameter letters is checked in both formulas, and the first missing
        ' value stops the plot with a message. E is not among the parameter letters because (E) is
        ' later replaced by Euler's number.
        If (InStr(1, Fkt4x, "(A)") > 0) And (txtPAp.Text = "") Then
            MsgBox("Parameter A ist in Formel4-x gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (InStr(1, Fkt4y, "(A)") > 0) And (txtPAp.Text = "") Then
            MsgBox("Parameter A ist in Formel4-y gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (InStr(1, Fkt4x, "(B)") > 0) And (txtPBp.Text = "") Then
            MsgBox("Parameter B ist in Formel4-x gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (InStr(1, Fkt4y, "(B)") > 0) And (txtPBp.Text = "") Then
            MsgBox("Parameter B ist in Formel4-y gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (InStr(1, Fkt4x, "(C)") > 0) And (txtPCp.Text = "") Then
            MsgBox("Parameter C ist in Formel4-x gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (InStr(1, Fkt4y, "(C)") > 0) And (txtPCp.Text = "") Then
            MsgBox("Parameter C ist in Formel4-y gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (InStr(1, Fkt4x, "(D)") > 0) And (txtPDp.Text = "") Then
            MsgBox("Parameter D ist in Formel4-x gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (InStr(1, Fkt4y, "(D)") > 0) And (txtPDp.Text = "") Then
            MsgBox("Parameter D ist in Formel4-y gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (InStr(1, Fkt4x, "(F)") > 0) And (txtPFp.Text = "") Then
            MsgBox("Parameter F ist in Formel4-x gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (InStr(1, Fkt4y, "(F)") > 0) And (txtPFp.Text = "") Then
            MsgBox("Parameter F ist In Formel4-y gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (InStr(1, Fkt4x, "(G)") > 0) And (txtPGp.Text = "") Then
            MsgBox("Parameter G ist In Formel4-x gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (InStr(1, Fkt4y, "(G)") > 0) And (txtPGp.Text = "") Then
            MsgBox("Parameter G ist In Formel4-y gesetzt," & ControlChars.CrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If


        ' If either formula is empty, nothing is substituted or drawn and only the waiting label
        ' is hidden.
        If Not Fkt4x = "" And Not Fkt4y = "" Then
            ' VBScript needs a dot as the decimal separator, so "2,5" is rewritten as "2.5". The
            ' fixed value is written back into the parameter boxes, and the user sees the change.
            txtPAp.Text = Replace(txtPAp.Text, ",", ".")
            txtPBp.Text = Replace(txtPBp.Text, ",", ".")
            txtPCp.Text = Replace(txtPCp.Text, ",", ".")
            txtPDp.Text = Replace(txtPDp.Text, ",", ".")
            txtPFp.Text = Replace(txtPFp.Text, ",", ".")
            txtPGp.Text = Replace(txtPGp.Text, ",", ".")

            ' This runs on the upper-cased formula before any substitution, so it still sees
            ' tokens such as (A) and (T) rather than numbers.
            Fkt4x = MultiplikationszeichenEinfuegen(Fkt4x)
            ' Each value keeps its surrounding parentheses, so signs stay bound. With A = -2,
            ' "(A)^2" becomes "(-2)^2", which is 4, not -4.
            Fkt4x = Replace(Fkt4x, "(A)", "(" & txtPAp.Text & ")")
            Fkt4x = Replace(Fkt4x, "(B)", "(" & txtPBp.Text & ")")
            Fkt4x = Replace(Fkt4x, "(C)", "(" & txtPCp.Text & ")")
            Fkt4x = Replace(Fkt4x, "(D)", "(" & txtPDp.Text & ")")
            Fkt4x = Replace(Fkt4x, "(F)", "(" & txtPFp.Text & ")")
            Fkt4x = Replace(Fkt4x, "(G)", "(" & txtPGp.Text & ")")
            ' (T) is left in place here and is replaced with each step value inside the loop.
            Fkt4x = Replace(Fkt4x, "(PI)", "(3.14159265358979)")
            Fkt4x = Replace(Fkt4x, "(E)", "(2.71828182845905)")
            Fkt4x = Replace(Fkt4x, ",", ".")

            Fkt4y = MultiplikationszeichenEinfuegen(Fkt4y)
            Fkt4y = Replace(Fkt4y, "(A)", "(" & txtPAp.Text & ")")
            Fkt4y = Replace(Fkt4y, "(B)", "(" & txtPBp.Text & ")")
            Fkt4y = Replace(Fkt4y, "(C)", "(" & txtPCp.Text & ")")
            Fkt4y = Replace(Fkt4y, "(D)", "(" & txtPDp.Text & ")")
            Fkt4y = Replace(Fkt4y, "(F)", "(" & txtPFp.Text & ")")
            Fkt4y = Replace(Fkt4y, "(G)", "(" & txtPGp.Text & ")")
            Fkt4y = Replace(Fkt4y, "(PI)", "(3.14159265358979)")
            Fkt4y = Replace(Fkt4y, "(E)", "(2.71828182845905)")
            Fkt4y = Replace(Fkt4y, ",", ".")

            lblWarten.Visible = True

            ' lblBG serves as the drawing surface. Pen width comes from txtStrich and the pen
            ' colour from the lblF4p swatch.
            g = lblBG.CreateGraphics
            SP = New Pen(Color.Black)
            ' i is the number of steps per half or full range and sets the step size x4 / i.
            i = txtIntervall.Text
            SP.Width = CInt(txtStrich.Text)
            SP.Color = lblF4p.BackColor
            ' txtZ4p gives the number of turns. For example, 2 turns gives x4 = 4π ≈ 12.566.
            x4 = txtZ4p.Text * 2 * 3.14159265358979
            ' When checked, T runs from just above 0 to x4, so the first sample is never exactly T
            ' = 0. When unchecked, the range is symmetric: for 1 turn, x4 becomes π and T runs
            ' from -π to π.
            If cbF4.Checked = True Then
                t = 0.0000001
            Else
                x4 = x4 / 2
                t = x4 * (-1)
            End If

            ' Zero turns means an empty range, so the graphics objects are released and the
            ' handler returns before the loop.
            If x4 = 0 Then
                g.Dispose()
                SP.Dispose()
                lblWarten.Visible = False
                Exit Sub
            End If

            ' The step is always x4 / i. With the box unchecked the span is 2·x4, which gives 2·i
            ' segments. For example, x4 = π and i = 100 give a step of π/100 and 200 segments from
            ' -π to π.
            For s1 = t To x4 Step x4 / i

                ' CStr follows the current culture and can produce "0,0628" on a comma-decimal
                ' system. The next two lines turn that into "0.0628" for VBScript.
                Fkt4xVBS = Replace(Fkt4x, "(T)", "(" & CStr(s1) & ")")
                Fkt4yVBS = Replace(Fkt4y, "(T)", "(" & CStr(s1) & ")")

                Fkt4xVBS = Replace(Fkt4xVBS, ",", ".")
                Fkt4yVBS = Replace(Fkt4yVBS, ",", ".")

                ' s2 is the end of the current segment and the start of the next one.
                s2 = s1 + (x4 / i)

                Fkt4xTVBS = Replace(Fkt4x, "(T)", "(" & CStr(s2) & ")")
                Fkt4yTVBS = Replace(Fkt4y, "(T)", "(" & CStr(s2) & ")")

                Fkt4xTVBS = Replace(Fkt4xTVBS, ",", ".")
                Fkt4yTVBS = Replace(Fkt4yTVBS, ",", ".")

                ' Fehler1 and Fehler2 record whether the x or the y formula was being evaluated,
                ' so ErrorHandling can name the failing part.
                Fehler1 = 1
                erg1 = SC.Eval(Fkt4xVBS)
                ' Error 5, invalid procedure call or argument, skips only this segment, which lets
                ' gaps such as SQR of a negative number pass. Any other error aborts the whole
                ' plot.
                If Err.Number = 5 Then
                    GoTo NaechsterSchritt
                ElseIf Err.Number > 0 Then
                    GoTo ErrorHandling
                End If

                erg3 = SC.Eval(Fkt4xTVBS)
                If Err.Number = 5 Then
                    GoTo NaechsterSchritt
                ElseIf Err.Number > 0 Then
                    GoTo ErrorHandling
                End If

                Fehler1 = 0
                Fehler2 = 1

                erg2 = SC.Eval(Fkt4yVBS)
                If Err.Number = 5 Then
                    GoTo NaechsterSchritt
                ElseIf Err.Number > 0 Then
                    GoTo ErrorHandling
                End If

                erg4 = SC.Eval(Fkt4yTVBS)
                If Err.Number = 5 Then
                    GoTo NaechsterSchritt
                ElseIf Err.Number > 0 Then
                    GoTo ErrorHandling
                End If
                Fehler2 = 0

                ' Only the start point's y value is tested against the y bounds, with both limits
                ' exclusive. The bounds are read from the text boxes by implicit conversion.
                If erg2 < txtIY2.Text And erg2 > txtIY1.Text Then
                    ' x maps linearly onto 0…X0max. For example, with bounds -10…10, X0max = 400
                    ' and x = 5, the result is 15/20·400 = 300. x42 and y42 are the horizontal
                    ' pixels of the start and end points.
                    x42 = 0 + (erg1 - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                    y42 = 0 + (erg3 - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                    ' y is measured upward from the pixel row Y0, and the vertical scale also uses
                    ' X0max. For example, Y0 = 200, bounds -10…10, X0max = 400 and y = 5 give 200
                    ' − 5·20 = 100. x43 and y43 are the vertical pixels of the start and end
                    ' points.
                    x43 = Y0 - erg2 * X0max / (txtIY2.Text - txtIY1.Text)
                    y43 = Y0 - erg4 * X0max / (txtIY2.Text - txtIY1.Text)
                    ' A bound box that cannot be read as a number makes the conversions above
                    ' fail, which aborts the plot here. Both flags are 0 at this point, so only
                    ' the general message appears.
                    If Err.Number > 0 Then GoTo ErrorHandling
                    ' DrawLine takes (x1, y1, x2, y2), which here is (x42, x43) to (y42, y43). The
                    ' segment is drawn only when its start pixel row lies strictly inside 0…X0max.
                    If x43 > 0 And x43 < X0max Then g.DrawLine(SP, CInt(x42), CInt(x43), CInt(y42), CInt(y43))
                End If
' Clearing Err here is required. A leftover error number would make the checks of the next step
' skip that segment or abort the plot.
NaechsterSchritt:
                Fehler1 = 0
                Fehler2 = 0
                Err.Number = 0
            Next s1
            g.Dispose()
            SP.Dispose()
        End If
        lblWarten.Visible = False
        Exit Sub
' Reached only by GoTo. If an x or y evaluation failed, its part is named together with the error
' number, and the general error message follows in every case.
ErrorHandling:
        If Fehler1 = 1 Then
            MsgBox("Fehler im X-Teil der 4. Funktion" & ControlChars.CrLf & CStr(Err.Number), MsgBoxStyle.Critical)
            Fehler1 = 0
            Err.Number = 0
        End If
        If Fehler2 = 1 Then
            MsgBox("Fehler im Y-Teil der 4. Funktion" & ControlChars.CrLf & CStr(Err.Number), MsgBoxStyle.Critical)
            Fehler2 = 0
            Err.Number = 0
        End If
        lblWarten.Visible = False
        MsgBox("Allgemeiner Fehler", MsgBoxStyle.Critical)
    End Sub
    ''' <summary>
    ''' Assigning SelectedText replaces the current selection, or inserts at the caret when nothing
    ''' is selected, and leaves the caret after the inserted text. While any parameter radio button
    ''' is checked, the key goes to NebentastaturSchreibenP instead of txtF. Keys 2 to 0 and the
    ''' comma below follow the same pattern.
    ''' </summary>
    Private Sub bt1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt1.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            NebentastaturSchreibenP("1")
        Else
            Dim SelLaenge As Integer
            With txtF
                SelLaenge = .SelectionStart + .SelectionLength
                .SelectedText = "1"
                SelLaenge = Len(.Text)
            End With
        End If
    End Sub

    Private Sub bt2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt2.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            NebentastaturSchreibenP("2")
        Else
            Dim SelLaenge As Integer
            With txtF
                SelLaenge = .SelectionStart + .SelectionLength
                .SelectedText = "2"
                SelLaenge = Len(.Text)
            End With
        End If
    End Sub

    Private Sub bt3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt3.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            NebentastaturSchreibenP("3")
        Else
            Dim SelLaenge As Integer
            With txtF
                SelLaenge = .SelectionStart + .SelectionLength
                .SelectedText = "3"
                SelLaenge = Len(.Text)
            End With
        End If
    End Sub

    Private Sub bt4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt4.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            NebentastaturSchreibenP("4")
        Else
            Dim SelLaenge As Integer
            With txtF
                SelLaenge = .SelectionStart + .SelectionLength
                .SelectedText = "4"
                SelLaenge = Len(.Text)
            End With
        End If
    End Sub

    Private Sub bt5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt5.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            NebentastaturSchreibenP("5")
        Else
            Dim SelLaenge As Integer
            With txtF
                SelLaenge = .SelectionStart + .SelectionLength
                .SelectedText = "5"
                SelLaenge = Len(.Text)
            End With
        End If
    End Sub

    Private Sub bt6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt6.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            NebentastaturSchreibenP("6")
        Else
            Dim SelLaenge As Integer
            With txtF
                SelLaenge = .SelectionStart + .SelectionLength
                .SelectedText = "6"
                SelLaenge = Len(.Text)
            End With
        End If
    End Sub

    Private Sub bt7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt7.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            NebentastaturSchreibenP("7")
        Else
            Dim SelLaenge As Integer
            With txtF
                SelLaenge = .SelectionStart + .SelectionLength
                .SelectedText = "7"
                SelLaenge = Len(.Text)
            End With
        End If
    End Sub

    Private Sub bt8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt8.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            NebentastaturSchreibenP("8")
        Else
            Dim SelLaenge As Integer
            With txtF
                SelLaenge = .SelectionStart + .SelectionLength
                .SelectedText = "8"
                SelLaenge = Len(.Text)
            End With
        End If
    End Sub

    Private Sub bt9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt9.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            NebentastaturSchreibenP("9")
        Else
            Dim SelLaenge As Integer
            With txtF
                SelLaenge = .SelectionStart + .SelectionLength
                .SelectedText = "9"
                SelLaenge = Len(.Text)
            End With
        End If
    End Sub

    Private Sub bt0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt0.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            NebentastaturSchreibenP("0")
        Else
            Dim SelLaenge As Integer
            With txtF
                SelLaenge = .SelectionStart + .SelectionLength
                .SelectedText = "0"
                SelLaenge = Len(.Text)
            End With
        End If
    End Sub

    ''' <summary>
    ''' The comma follows the digit routing because it belongs to a decimal number.
    ''' </summary>
    Private Sub btKom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btKom.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            NebentastaturSchreibenP(",")
        Else
            Dim SelLaenge As Integer
            With txtF
                SelLaenge = .SelectionStart + .SelectionLength
                .SelectedText = ","
                SelLaenge = Len(.Text)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Operator, bracket, constant and function keys ignore the radio buttons and always write into
    ''' txtF.
    ''' </summary>
    Private Sub btPlus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPlus.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "+"
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btMinus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btMinus.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "-"
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btMal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btMal.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "*"
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btDurch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btDurch.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "/"
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btHoch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btHoch.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "^"
            SelLaenge = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' The bracket keys let the user close the "NAME(" text inserted by the function keys.
    ''' </summary>
    Private Sub btKA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btKA.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "("
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btKZ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btKZ.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = ")"
            SelLaenge = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Constants are inserted in parenthesized form, "(E)" and "(PI)", which is the exact form
    ''' btFKT4p_Click matches and replaces with numbers.
    ''' </summary>
    Private Sub btE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btE.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "(E)"
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btPi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPI.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "(PI)"
            SelLaenge = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' The function keys insert a VBScript built-in name followed by an opening parenthesis. The
    ''' closing parenthesis must be typed with btKZ.
    ''' </summary>
    Private Sub btEXP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btEXP.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "EXP("
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btSIN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSIN.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "SIN("
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btCOS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCOS.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "COS("
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btTAN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btTAN.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "TAN("
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btATN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btATN.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "ATN("
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btSGN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSGN.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "SGN("
            SelLaenge = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' INT rounds down and FIX cuts toward zero, so INT(-2.5) is -3 while FIX(-2.5) is -2.
    ''' </summary>
    Private Sub btINT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btINT.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "INT("
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btFIX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btFIX.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "FIX("
            SelLaenge = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' In VBScript, SQR of a negative number and LOG of a value that is zero or less raise error 5,
    ''' which the plot loop treats as a skipped segment. LOG is the natural logarithm.
    ''' </summary>
    Private Sub btSQR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSQR.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "SQR("
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btLOG_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLOG.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "LOG("
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btABS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btABS.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "ABS("
            SelLaenge = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' The parameter tokens are inserted with parentheses, matching the "(A)" form that
    ''' btFKT4p_Click checks for and replaces with the parameter value.
    ''' </summary>
    Private Sub btVarA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btVarA.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "(A)"
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btVarB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btVarB.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "(B)"
            SelLaenge = Len(.Text)
        End With
    End Sub

    Private Sub btVarC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btVarC.Click
        Dim SelLaenge As Integer
        With txtF
            SelLaenge = .SelectionStart + .SelectionLength
            .SelectedText = "(C)"
            SelLaenge = Len(.Text)
        End With
    End Sub
End Class
