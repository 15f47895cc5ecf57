' Plots the sixth user formula onto a drawing label and provides the on-screen keypad that builds
' formulas in the editor box txtF. The keypad inserts digits, operators, function names and
' bracketed placeholders such as (A), (PI) or (X) at the caret. Double-clicking moves a formula
' between txtF and the six function boxes. btF6_Click turns the placeholders into numbers: it
' checks that used parameters have values, validates the formula, substitutes constants and
' parameters, then evaluates it with the script control's VBScript engine at evenly spaced x
' values and joins the results with line segments.
Imports MSScriptControl

Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form

#Region "Funktion 6"
    ''' <summary>
    ''' Draws function 6 as a polyline of AnzahlIntervalle segments over the x range txtIX1..txtIX2,
    ''' scaled into the y window txtIY1..txtIY2. The formula text is rewritten in stages: upper
    ''' case, decimal dots, validation by Formeltest, MultiplikationszeichenEinfuegen, then
    ''' constants and parameters. Only after that is (X) replaced by each sample value. The outcome
    ''' is pixels on lblBG and not a return value; errors are shown in message boxes or in
    ''' lblErgebnis.
    ''' </summary>
    Private Sub btF6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btF6.Click
        ' Under Resume Next no error jumps anywhere by itself. Each failing statement sets Err and
        ' execution goes on with the next line, so the loop tests Err.Number itself and jumps to
        ' Fehler_F6 explicitly.
        On Error Resume Next
        Dim SY1, SY2 As Double
        Dim Fehler, AnzahlIntervalle As Integer
        Dim Formel0, Formel1, Formel2 As String
        Dim xx1, xx2, Ergebnis As String
        Dim FA As Double
        Dim FB, FC, FF As Double
        Dim XX As Double
        Dim msc As ScriptControl
        Dim TestFormel As String

        ' A new script engine is created on each click. If creating it fails, msc stays Nothing
        ' and the first Eval raises error 91, which the handler reports as a registration problem.
        msc = New ScriptControl
        ' Upper case lets the placeholder searches and replacements below match whatever case the
        ' user typed, for example "(a)" becomes "(A)".
        Formel0 = UCase(txtFKT6.Text)
        msc.Language = "VBScript"

        '--------------------------------------------------------------------
        ' Parameter A
        '--------------------------------------------------------------------
        If InStr(1, Formel0, "(A)") > 0 And txtPA.Text = "" Then
            ' The same guard is repeated for A, B, C, D, F and G: a placeholder that is used but
            ' has an empty value box stops the plot before anything is drawn. There is no E
            ' parameter because "(E)" is the constant substituted further down.
            MsgBox("Parameter A ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        '--------------------------------------------------------------------
        ' Parameter B
        '--------------------------------------------------------------------
        If InStr(1, Formel0, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        '--------------------------------------------------------------------
        ' Parameter C
        '--------------------------------------------------------------------
        If InStr(1, Formel0, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        '--------------------------------------------------------------------
        ' Parameter D
        '--------------------------------------------------------------------
        If InStr(1, Formel0, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        '--------------------------------------------------------------------
        ' Parameter F
        '--------------------------------------------------------------------
        If InStr(1, Formel0, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        '--------------------------------------------------------------------
        ' Parameter G
        '--------------------------------------------------------------------
        If InStr(1, Formel0, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' An empty formula skips validation and drawing entirely and only hides the waiting label.
        If Formel0 <> "" Then
            ' VBScript only accepts a dot as the decimal separator, so a German "1,5" must become
            ' "1.5" before the formula is tested or evaluated.
            Formel0 = Replace(Formel0, ",", ".")
            TestFormel = Formel0
            ' Formeltest must return exactly "OK". Any other text is treated as an error message:
            ' it is shown in lblErgebnis and focus goes back to the formula box.
            Ergebnis = Formeltest(TestFormel, Muster)
            If Ergebnis <> "OK" Then
                lblErgebnis.Text = Ergebnis
                txtFKT6.Focus()
                Exit Sub
            End If
            Formel0 = MultiplikationszeichenEinfuegen(Formel0)
            ' The rewritten formula is written back so the box shows what is actually evaluated,
            ' now upper-cased and with dot decimals.
            txtFKT6.Text = Formel0
            Formel0 = Replace(Formel0, ",", ".")
            ' Each placeholder keeps its parentheses, so a substituted negative value stays
            ' grouped. With A = -2, "(A)^2" becomes "(-2)^2" and gives 4, whereas VBScript reads
            ' -2^2 as -4.
            Formel0 = Replace(Formel0, "(PI)", "(3.14159265358979)")
            Formel0 = Replace(Formel0, "(E)", "(2.71828182845905)")
            ' Parameter values are pasted in as typed. Their content reaches the evaluator
            ' unchanged apart from the comma replacement below.
            Formel0 = Replace(Formel0, "(A)", "(" & txtPA.Text & ")")
            Formel0 = Replace(Formel0, "(B)", "(" & txtPB.Text & ")")
            Formel0 = Replace(Formel0, "(C)", "(" & txtPC.Text & ")")
            Formel0 = Replace(Formel0, "(D)", "(" & txtPD.Text & ")")
            Formel0 = Replace(Formel0, "(F)", "(" & txtPF.Text & ")")
            Formel0 = Replace(Formel0, "(G)", "(" & txtPG.Text & ")")

            ' A second comma pass is needed because the parameter boxes may hold decimal commas,
            ' e.g. "(B)" with B = "0,5" becomes "(0.5)".
            Formel0 = Replace(Formel0, ",", ".")
            lblWarten.Visible = True
            ' Drawing goes straight onto the label's surface. The Graphics and the Pen created
            ' here are disposed on every exit path below, including the early exit and the jump to
            ' the error handler.
            Dim g As Graphics = lblBG.CreateGraphics
            Dim stift As New Pen(Color.Black)
            ' Line width comes from txtStrich and the colour from the sample swatch lblF6, so
            ' function 6 is drawn in that swatch's colour.
            stift.Width = CInt(txtStrich.Text)
            stift.Color = lblF6.BackColor
            AnzahlIntervalle = CInt(txtIntervall.Text)
            ' Equal bounds would give a step of zero, and a For loop with step 0 never ends. The
            ' method therefore releases its drawing objects and leaves.
            If CDbl(txtIX2.Text) = CDbl(txtIX1.Text) Then
                stift.Dispose()
                g.Dispose()
                lblWarten.Visible = False
                Exit Sub
            End If
            ' The step is the range divided by the interval count. Example: IX1 = -10, IX2 = 10
            ' and 200 intervals give a step of 0.1, so XX runs -10, -9.9, … up to 10 as far as
            ' floating-point accumulation allows.
            For XX = CDbl(txtIX1.Text) To CDbl(txtIX2.Text) Step CDbl(CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / AnzahlIntervalle
                ' Converting the Double to text uses the current culture, which may produce "0,1".
                ' The comma is swapped for a dot so the literal is valid VBScript.
                xx1 = Replace(XX, ",", ".")
                ' xx2 is the right end of the current segment, one step past XX. Each segment is
                ' therefore evaluated at both of its ends.
                xx2 = Replace(XX + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / AnzahlIntervalle, ",", ".")
                ' Fehler = 1 marks that an evaluation is in progress. The handler shows its
                ' general message only while this is set.
                Fehler = 1
                ' (X) is substituted only now, after every other placeholder, so the same prepared
                ' Formel0 is reused for every sample point.
                Formel1 = Replace(Formel0, "(X)", "(" & xx1 & ")")
                Formel2 = Replace(Formel0, "(X)", "(" & xx2 & ")")
                ' Eval returns a Variant that is converted to Double. If Eval fails, FA or FB keep
                ' their previous values and only Err records the failure, which is why Err is
                ' checked before they are used.
                FA = msc.Eval(Formel1)
                FB = msc.Eval(Formel2)
                ' Error 5 is what VBScript raises for calls such as SQR of a negative or LOG of
                ' zero. That segment is skipped and the loop goes on. Any other error, including
                ' 91, is sent to the handler.
                If Err.Number = 5 Then          ' Tangente geht gegen Unendlich
                ElseIf Err.Number > 0 Then
                    ' The handler does not release the drawing objects, so they are disposed
                    ' before the jump.
                    stift.Dispose()
                    g.Dispose()
                    GoTo Fehler_F6
                Else        ' sonst alles OK
                    ' A segment is considered only when its start value lies strictly inside the y
                    ' window. Values on the bounds or outside are skipped, which also suppresses
                    ' very large values near poles.
                    If FA < CDbl(txtIY2.Text) And FA > CDbl(txtIY1.Text) Then
                        ' FC is the segment start as a fraction of the x range. With IX1 = -10,
                        ' IX2 = 10 and XX = 0, FC = 0.5, and with X0max = 400 the segment starts
                        ' at pixel x 200.
                        FC = (XX - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text))
                        ' FF is the same fraction for the segment's right end, XX plus one step.
                        ' With the example above it is 10.1 / 20 = 0.505, which gives pixel x 202.
                        FF = (XX + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / AnzahlIntervalle - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text))
                        ' Y is mapped by scaling the value with X0max over the y range and
                        ' subtracting it from the row Y0, so larger values go up. Example: Y0 =
                        ' 200, X0max = 400 and range -5..5 give FA = 2 → SY1 = 200 - 2*400/10 =
                        ' 120.
                        SY1 = Y0 - FA * X0max / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))   ' 2009.04.25
                        SY2 = Y0 - FB * X0max / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))   ' 2009.04.25
                        ' Only the start pixel is checked against 0..X0max. The end point SY2 is
                        ' drawn wherever it lands, so the last piece of a steep segment can reach
                        ' past the plot area.
                        If SY1 > 0 And SY1 < X0max Then
                            g.DrawLine(stift, CInt(FC * X0max), CInt(SY1), CInt(FF * X0max), CInt(SY2))
                        End If
                    End If
                End If
                ' Err must be cleared on every pass. Otherwise one error 5 would stay set, and
                ' every later segment would also be skipped even though its own Eval succeeded. An
                ' error left over from before the loop, such as a non-numeric width, is also seen
                ' at the first check because Resume Next never clears Err.
                Fehler = 0
                Err.Number = 0
            Next XX
            ' This is the normal end of the loop, where the drawing objects are released.
            stift.Dispose()
            g.Dispose()
        End If
        lblWarten.Visible = False
        ' Exit Sub keeps the normal path from running into the handler label below.
        Exit Sub
'--------------------------------------------------------------------
' Fehlerbehandlung F6
'--------------------------------------------------------------------
Fehler_F6:
        ' Error 91, an object variable not set, comes from using the script control when it could
        ' not be created. This case gets its own message and no further handling.
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" + vbCrLf + CStr(Err.Number))
            lblWarten.Visible = False
            Exit Sub
        End If
        ' The handler is reached only through the jump inside the loop, where Fehler has just been
        ' set to 1. The message shows the number and description from Err before both are reset.
        If Fehler = 1 Then
            MsgBox("Fehler in der 6. Funktion" + vbCrLf + CStr(Err.Number) + vbCrLf + Err.Description, MsgBoxStyle.Critical)
            Fehler = 0
            Err.Number = 0
            lblWarten.Visible = False
        End If
    End Sub
#End Region
#Region "Nebentastatur"
#Region "Zahlen"
    ''' <summary>
    ''' Every keypad button uses this pattern. Assigning SelectedText replaces the current selection
    ''' in txtF, or inserts at the caret when nothing is selected, and leaves the caret after the
    ''' inserted text.
    ''' </summary>
    Private Sub bt1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt1.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "1"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub bt2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt2.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "2"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub bt3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt3.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "3"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub bt4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt4.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "4"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub bt5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt5.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "5"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub bt6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt6.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "6"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub bt7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt7.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "7"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub bt8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt8.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "8"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub bt9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt9.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "9"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub bt0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt0.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "0"
            cursorPos = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' The keypad writes a decimal comma. btF6_Click converts commas to dots before evaluation.
    ''' </summary>
    Private Sub btKom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btKom.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = ","
            cursorPos = Len(.Text)
        End With
    End Sub
#End Region
#Region "Operatoren"
    ''' <summary>
    ''' The operators are written as VBScript reads them, so the formula can be evaluated without
    ''' translation apart from the comma.
    ''' </summary>
    Private Sub btPlus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPlus.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "+"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btMinus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btMinus.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "-"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btMal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btMal.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "*"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btDurch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btDurch.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "/"
            cursorPos = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' In VBScript "^" is exponentiation and binds tighter than unary minus, which is why
    ''' placeholders are kept in parentheses when values are substituted.
    ''' </summary>
    Private Sub btHoch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btHoch.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "^"
            cursorPos = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Brackets are inserted one at a time. Balancing them is left to the user and to the later
    ''' formula test.
    ''' </summary>
    Private Sub btKA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btKA.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "("
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btKZ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btKZ.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = ")"
            cursorPos = Len(.Text)
        End With
    End Sub
#End Region
#Region "Konstanten"
    ''' <summary>
    ''' The constant is inserted as the placeholder "(E)". btF6_Click replaces it with a numeric
    ''' value just before plotting.
    ''' </summary>
    Private Sub btE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btE.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(E)"
            cursorPos = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' "(PI)" is also replaced by a fixed numeric literal in btF6_Click.
    ''' </summary>
    Private Sub btPi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPI.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(PI)"
            cursorPos = Len(.Text)
        End With
    End Sub
#End Region
#Region "Basis-Funktionen"
    ''' <summary>
    ''' Function buttons write the name and the opening bracket only. The argument and the closing
    ''' ")" still have to be typed.
    ''' </summary>
    Private Sub btEXP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btEXP.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "EXP("
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btSIN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSIN.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SIN("
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btCOS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCOS.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "COS("
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btTAN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btTAN.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "TAN("
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btATN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btATN.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "ATN("
            cursorPos = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' SGN, INT, FIX, SQR, LOG and ABS are VBScript built-ins, so the inserted text is passed to
    ''' Eval as it stands.
    ''' </summary>
    Private Sub btSGN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSGN.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SGN("
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btINT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btINT.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "INT("
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btFIX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btFIX.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "FIX("
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btSQR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSQR.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SQR("
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btLOG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btLOG.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "LOG("
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btABS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btABS.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "ABS("
            cursorPos = Len(.Text)
        End With
    End Sub
#End Region
#Region "Parameter"
    ''' <summary>
    ''' Parameter placeholders carry their parentheses. btF6_Click checks that each one used has a
    ''' value box filled in and then replaces "(A)" with "(" &amp; value &amp; ")".
    ''' </summary>
    Private Sub btVarA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarA.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(A)"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btVarB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarB.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(B)"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btVarC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarC.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(C)"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btVarD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarD.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(D)"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btVarF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarF.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(F)"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btVarG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarG.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(G)"
            cursorPos = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' "(X)" is the only placeholder that changes per point: btF6_Click substitutes a fresh number
    ''' for it at both ends of every segment.
    ''' </summary>
    Private Sub btVarX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarX.Click
        With txtF
            Dim cursorPos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(X)"
            cursorPos = Len(.Text)
        End With
    End Sub
    Private Sub btBS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btBS.Click
        ' This removes the last character regardless of where the caret is. The empty check
        ' matters because Mid with a length of -1 would throw.
        If txtF.Text <> "" Then txtF.Text = Mid(txtF.Text, 1, Len(txtF.Text) - 1)
        ' After deleting, the caret is put at the end so the next keypad entry appends.
        txtF.SelectionStart = Len(txtF.Text)
    End Sub
    Private Sub btC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btC.Click
        ' Clearing also empties lblErgebnis, so an old Formeltest message does not stay next to a
        ' new formula.
        txtF.Text = ""
        lblErgebnis.Text = ""
    End Sub
#End Region
#Region "12 Funktionen"
    ' Text-Eingabe in der Darstellung auf gleich lassen
    Private Sub txtF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtF.KeyPress
        ' Each typed character's code is passed through InputVBScript, and the returned code
        ' replaces the key the text box will receive. The same mapping is applied to txtF and all
        ' six function boxes.
        Dim zeichenCode As Integer
        zeichenCode = Asc(e.KeyChar)
        zeichenCode = InputVBScript(zeichenCode)
        ' von VBScript zu Darstellung
        e.KeyChar = Chr(zeichenCode)
    End Sub
    ''' <summary>
    ''' This copies the editor text into each function box whose option is checked. Each If stands
    ''' alone, so if several options were checked, each would receive the text.
    ''' </summary>
    Private Sub txtF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF.DoubleClick
        If obF1.Checked = True Then txtFKT1.Text = txtF.Text
        If obF2.Checked = True Then txtFKT2.Text = txtF.Text
        If obF3.Checked = True Then txtFKT3.Text = txtF.Text
        If obF4.Checked = True Then txtFKT4.Text = txtF.Text
        If obF5.Checked = True Then txtFKT5.Text = txtF.Text
        If obF6.Checked = True Then txtFKT6.Text = txtF.Text
    End Sub
    ' Text-Eingabe in der Darstellung auf gleich lassen
    Private Sub txtFKT1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT1.KeyPress
        Dim zeichenCode As Integer
        zeichenCode = Asc(e.KeyChar)
        zeichenCode = InputVBScript(zeichenCode)
        ' von VBScript zu Darstellung
        e.KeyChar = Chr(zeichenCode)
    End Sub
    Private Sub txtFKT2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT2.KeyPress
        Dim zeichenCode As Integer
        zeichenCode = Asc(e.KeyChar)
        zeichenCode = InputVBScript(zeichenCode)
        ' von VBScript zu Darstellung
        e.KeyChar = Chr(zeichenCode)
    End Sub
    Private Sub txtFKT3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT3.KeyPress
        Dim zeichenCode As Integer
        zeichenCode = Asc(e.KeyChar)
        zeichenCode = InputVBScript(zeichenCode)
        ' von VBScript zu Darstellung
        e.KeyChar = Chr(zeichenCode)
    End Sub
    Private Sub txtFKT4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT4.KeyPress
        Dim zeichenCode As Integer
        zeichenCode = Asc(e.KeyChar)
        zeichenCode = InputVBScript(zeichenCode)
        ' von VBScript zu Darstellung
        e.KeyChar = Chr(zeichenCode)
    End Sub
    Private Sub txtFKT5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT5.KeyPress
        Dim zeichenCode As Integer
        zeichenCode = Asc(e.KeyChar)
        zeichenCode = InputVBScript(zeichenCode)
        ' von VBScript zu Darstellung
        e.KeyChar = Chr(zeichenCode)
    End Sub
    Private Sub txtFKT6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT6.KeyPress
        Dim zeichenCode As Integer
        zeichenCode = Asc(e.KeyChar)
        zeichenCode = InputVBScript(zeichenCode)
        ' von VBScript zu Darstellung
        e.KeyChar = Chr(zeichenCode)
    End Sub
    ''' <summary>
    ''' This is the reverse direction: double-clicking a function box loads its formula into txtF
    ''' for editing with the keypad.
    ''' </summary>
    Private Sub txtFKT1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT1.DoubleClick
        txtF.Text = txtFKT1.Text
    End Sub
    Private Sub txtFKT2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT2.DoubleClick
        txtF.Text = txtFKT2.Text
    End Sub
    Private Sub txtFKT3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT3.DoubleClick
        txtF.Text = txtFKT3.Text
    End Sub
    Private Sub txtFKT4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT4.DoubleClick
        txtF.Text = txtFKT4.Text
    End Sub
    Private Sub txtFKT5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT5.DoubleClick
        txtF.Text = txtFKT5.Text
    End Sub
    Private Sub txtFKT6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT6.DoubleClick
        txtF.Text = txtFKT6.Text
    End Sub
    ''' <summary>
    ''' Each of these buttons empties only its own function box and leaves txtF and the result label
    ''' untouched.
    ''' </summary>
    Private Sub btCF1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCF1.Click
        txtFKT1.Text = ""
    End Sub
    Private Sub btCF2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCF2.Click
        txtFKT2.Text = ""
    End Sub
    Private Sub btCF3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCF3.Click
        txtFKT3.Text = ""
    End Sub
    Private Sub btCF4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCF4.Click
        txtFKT4.Text = ""
    End Sub
    Private Sub btCF5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCF5.Click
        txtFKT5.Text = ""
    End Sub
    Private Sub btCF6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCF6.Click
        txtFKT6.Text = ""
    End Sub
#End Region
#Region "Geteilt"
    ''' <summary>
    ''' These buttons pass their text to NebentastaturSchreiben instead of writing to txtF directly.
    ''' </summary>
    Private Sub bt11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt11.Click
        NebentastaturSchreiben("1")
    End Sub
    Private Sub bt22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt22.Click
        NebentastaturSchreiben("2")
    End Sub
    Private Sub bt33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt33.Click
        NebentastaturSchreiben("3")
    End Sub
    Private Sub bt44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt44.Click
        NebentastaturSchreiben("4")
    End Sub
    Private Sub bt55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt55.Click
        NebentastaturSchreiben("5")
    End Sub
    Private Sub bt66_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt66.Click
        NebentastaturSchreiben("6")
    End Sub
    Private Sub bt77_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt77.Click
        NebentastaturSchreiben("7")
    End Sub
    Private Sub bt88_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt88.Click
        NebentastaturSchreiben("8")
    End Sub
    Private Sub bt99_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt99.Click
        NebentastaturSchreiben("9")
    End Sub
    Private Sub bt00_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt00.Click
        NebentastaturSchreiben("0")
    End Sub
    ''' <summary>
    ''' CStr formats with the current culture, so on a system with decimal commas the number arrives
    ''' with a comma, e.g. "2,71828182845905".
    ''' </summary>
    Private Sub btEE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btEE.Click
        NebentastaturSchreiben(CStr(Math.E))
    End Sub
    Private Sub bt2E_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt2E.Click
        NebentastaturSchreiben(CStr(2 * Math.E))
    End Sub
    ''' <summary>
    ''' These values are computed from Math.PI at click time and passed as plain numbers, not as the
    ''' "(PI)" placeholder.
    ''' </summary>
    Private Sub bt2PI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt2Pi.Click
        NebentastaturSchreiben(CStr(2 * Math.PI))
    End Sub
    Private Sub btPIPI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPiPi.Click
        NebentastaturSchreiben(CStr(Math.PI))
    End Sub
    Private Sub btPId2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPid2.Click
        NebentastaturSchreiben(CStr(Math.PI / 2))
    End Sub
    Private Sub btPId3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPid3.Click
        NebentastaturSchreiben(CStr(Math.PI / 3))
    End Sub
    Private Sub btPId4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPid4.Click
        NebentastaturSchreiben(CStr(Math.PI / 4))
    End Sub
    Private Sub btPId6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPid6.Click
        ' PI / 6 is handled the same way as the other fractions: the quotient is formatted by CStr
        ' and passed on as text.
        NebentastaturSchreiben(CStr(Math.PI / 6))
    End Sub
#End Region
#End Region
End Class
