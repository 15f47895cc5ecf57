' Plots the formulas typed into txtFKT2, txtFKT3 and txtFKT4 onto the lblBG surface, each in the
' back colour of its own label lblF2, lblF3 or lblF4, over a 429-pixel square with linear or
' decimal-logarithmic axes. Each click handler takes the same path: refresh the bounds with
' XminXmaxYminYmax, check that every parameter used has a value, validate with Formeltest, insert
' multiplication signs, then substitute the constants and the parameters txtPA to txtPG. It then
' evaluates the expression for each pixel column with a VBScript ScriptControl and draws one line
' segment per column. The handlers share the form fields dXmin, dXmax, dYmin, dYmax, bXlog and
' bYlog, the parameter boxes and the pen width from txtStrich.
Option Strict On
Option Explicit On
Partial Public Class frmLogarithmus
    Inherits System.Windows.Forms.Form

#Region " Funktion 2 anzeigen "

    ''' <summary>
    ''' Draws function 2. btF3_Click and btF4_Click repeat these steps with their own text box and
    ''' colour label, so a change to the plotting math has to be made in all three handlers.
    ''' </summary>
    Private Sub btF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btF2.Click
        ' With Resume Next a failing statement is skipped and only leaves Err.Number set, and the
        ' plotting loop relies on this to detect evaluation failures column by column.
        On Error Resume Next
        Dim X1 As Double, X2 As Double, Y1 As Double, Y2 As Double
        Dim bFehler As Integer
        Dim I As Integer
        ' Den MSScriptControl.ScriptControl 32-bit deklarieren
        Dim scScriptCTRL As MSScriptControl.ScriptControl
        ' A new script engine is created on every click, so nothing defined during an earlier plot
        ' is carried over.
        scScriptCTRL = New MSScriptControl.ScriptControl

        Dim txtFX As String
        Dim xxFunktion As String
        Dim yyFunktion As String
        Dim d1, d2 As Integer
        Dim sX1 As String
        Dim sX2 As String
        Dim ret As String
        Dim bY1 As Double
        Dim bY2 As Double
        Dim G As System.Drawing.Graphics
        Dim P As System.Drawing.Pen

        ' Max & Min festlegen
        XminXmaxYminYmax()

        ' Funktion in Puffer aufnehmen
        txtFX = UCase(txtFKT2.Text)
        ' The language has to be set before the first Eval, because the expressions are built with
        ' VBScript operators and literals.
        scScriptCTRL.Language = "VBScript"

        ' Test, ob alle definierten Parameter mit Inhalt
        If InStr(1, txtFX, "(A)") > 0 And txtPA.Text = "" Then
            ' The check looks only for the parenthesised token, e.g. "(A)" in "2*(A)*(X)", so a
            ' bare A is not counted; the Replace calls further down also target "(A)".
            MsgBox("Parameter A ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' There is no parameter E, because the token "(E)" is reserved for Euler's number and
        ' replaced by its value further down.
        If InStr(1, txtFX, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' An empty formula skips all evaluation and drawing, and only lblWarten is hidden again.
        If txtFX <> "" Then

            ' Decimal commas become dots before the syntax test, because VBScript reads only the
            ' dot as a decimal separator.
            txtFX = Replace(txtFX, ",", ".")

            ' Funktionssyntax testen
            xxFunktion = txtFX
            ' Formeltest returns the literal "OK" on success. Any other text is shown as the error
            ' in lblErgebnis, and the formula box gets focus so the entry can be corrected.
            ret = Formeltest(xxFunktion, Muster)
            If ret <> "OK" Then
                lblErgebnis.Text = ret
                txtFKT2.Focus()
                Exit Sub
            End If

            ' Multiplikationszeichen einfügen
            txtFX = MultiplikationszeichenEinfuegen(txtFX)
            ' The box is overwritten with the uppercased form that has the multiplication signs
            ' inserted. It still holds the names (X), (A) and so on, so the user sees what will be
            ' evaluated before substitution.
            txtFKT2.Text = txtFX

            txtFX = Replace(txtFX, ",", ".")
            ' Constants are replaced inside their parentheses, so "(PI)" becomes
            ' "(3.14159265358979)" and the brackets stay balanced.
            txtFX = Replace(txtFX, "(PI)", "(3.14159265358979)")
            txtFX = Replace(txtFX, "(E)", "(2.71828182845905)")
            ' Parameter text is inserted as typed and wrapped in parentheses. With txtPA = "-2",
            ' "3*(A)" becomes "3*(-2)", so a negative value still multiplies correctly.
            txtFX = Replace(txtFX, "(A)", "(" & txtPA.Text & ")")
            txtFX = Replace(txtFX, "(B)", "(" & txtPB.Text & ")")
            txtFX = Replace(txtFX, "(C)", "(" & txtPC.Text & ")")
            txtFX = Replace(txtFX, "(D)", "(" & txtPD.Text & ")")
            txtFX = Replace(txtFX, "(F)", "(" & txtPF.Text & ")")
            txtFX = Replace(txtFX, "(G)", "(" & txtPG.Text & ")")
            ' A second comma pass is needed because the parameter boxes may contain decimal
            ' commas; "1,5" becomes "1.5".
            txtFX = Replace(txtFX, ",", ".")
            lblWarten.Visible = True
            ' CreateGraphics draws straight onto the label's surface, so the curve is not part of
            ' the label's own painting and disappears when lblBG repaints.
            G = Me.lblBG.CreateGraphics()
            P = New System.Drawing.Pen(System.Drawing.Color.Black)
            P.Width = CInt(Me.txtStrich.Text)
            ' The curve takes the back colour of lblF2, which ties its colour to that label.
            P.Color = Me.lblF2.BackColor
            ' bXlog und bYlog - 1 log - 0 linear
            ' Tausender - Aenderung
            If bXlog = 1 Then
                ' X-Teilung
                Select Case dXmax / dXmin
                    ' Only exact ratios of 10, 100 and 1000 set the decade count d1. For example,
                    ' dXmin = 1 and dXmax = 100 give a ratio of 100, so d1 = 2.
                    Case 10.0#
                        d1 = 1
                    Case 100.0#
                        d1 = 2
                    Case 1000.0
                        d1 = 3
                End Select
            End If
            If bYlog = 1 Then
                ' Y-Teilung
                Select Case dYmax / dYmin
                    ' This is the same decade count for the Y axis, stored in d2 and used by the
                    ' logarithmic Y mapping below.
                    Case 10.0#
                        d2 = 1
                    Case 100.0#
                        d2 = 2
                    Case 1000.0
                        d2 = 3
                End Select
            End If
            For I = 0 To 428
                If bXlog = 0 Then
                    ' lineare X-Achse
                    X1 = I * (dXmax - dXmin) / 429
                    ' In the linear step, X is I/429 of the span dXmax - dXmin. With a span of 10,
                    ' I = 100 gives X1 = 1000/429 ≈ 2.331 and X2 = 1010/429 ≈ 2.354.
                    X2 = (I + 1) * (dXmax - dXmin) / 429
                End If
                If bXlog = 1 Then
                    ' In the logarithmic step, X = dXmin * 10^(I*d1/429), so the columns cover d1
                    ' decades. With dXmin = 1 and d1 = 2, I = 0 gives 1 and I = 214 gives
                    ' 10^(214/214.5) ≈ 9.95.
                    X1 = dXmin * (10 ^ (I / (429 / d1)))
                    X2 = dXmin * (10 ^ ((I + 1) / (429 / d1)))
                End If
                ' ToString follows the current culture, which may write a decimal comma, and the
                ' Replace turns it into the dot that VBScript expects.
                sX1 = X1.ToString : sX2 = X2.ToString
                sX1 = Replace(sX1, ",", ".") : sX2 = Replace(sX2, ",", ".")
                bFehler = 1
                ' Every (X) token receives the number in parentheses, so "(X)^2" with X = -1.5
                ' becomes "(-1.5)^2" and not -1.5^2.
                xxFunktion = Replace(txtFX, "(X)", "(" & sX1 & ")")
                yyFunktion = Replace(txtFX, "(X)", "(" & sX2 & ")")
                ' Funktionswerte ermitteln
                Y1 = CDbl(scScriptCTRL.Eval(xxFunktion))
                ' Any error number from either Eval skips this column without drawing.
                Y2 = CDbl(scScriptCTRL.Eval(yyFunktion))
                ' Welche Sache hat Rueckgabewert 5 ?
                If Err.Number <> 0 Then GoTo SKIP1
                ' Ist der Funktionswert unterhalb yMin oder groesser yMax, oder ist er gleich yMin oder yMax
                If Y1 <= dYmax And Y1 >= dYmin Then
                    ' Ja
                    If bYlog = 0 Then
                        ' lineare Y-Achse
                        bY1 = 429 - (429 * (Y1 - dYmin)) / (dYmax - dYmin)
                        ' Screen y grows downward, so dYmin maps to pixel 429 and dYmax to 0. With
                        ' dYmin = -5, dYmax = 5 and Y = 0, this gives 429 - 2145/10 = 214.5.
                        bY2 = 429 - (429 * (Y2 - dYmin)) / (dYmax - dYmin)
                    End If
                    If bYlog = 1 Then
                        ' -0.43429 * Math.Log equals -log10, so y moves up one decade every 429/d2
                        ' pixels from 429. With dYmin = 1, d2 = 2 and Y = 10, this gives 429 -
                        ' 214.5 = 214.5.
                        bY1 = 429 + (429 / d2) * (-0.43429 * Math.Log(Y1 / dYmin))
                        bY2 = 429 + (429 / d2) * (-0.43429 * Math.Log(Y2 / dYmin))
                    End If
                    ' Only Y1 is tested against the range, inclusive at both ends, so a column
                    ' whose left value lies outside stays blank.
                    G.DrawLine(P, I, CSng(bY1), I + 1, CSng(bY2))
                End If
SKIP1:
                ' Clearing Err.Number here is required, because otherwise the first failed Eval
                ' would make every following column skip its drawing.
                bFehler = 0 : Err.Number = 0
            Next
            ' The pen and the Graphics object are released once, after all columns have been
            ' drawn.
            P.Dispose() : G.Dispose()
        End If
        ' This is reached both after drawing and when the formula is empty.
        lblWarten.Visible = False

        Exit Sub
FEHLER:
        If Err.Number = 429 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
            lblWarten.Visible = False
            Exit Sub
        End If
        If bFehler = 1 Then
            MsgBox("Fehler in der 1. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            bFehler = 0 : Err.Number = 0
        End If
        lblWarten.Visible = False
    End Sub

#End Region

#Region " Funktion 3 anzeigen "

    ''' <summary>
    ''' Follows the same procedure as btF2_Click for the formula in txtFKT3, drawn in the back
    ''' colour of lblF3.
    ''' </summary>
    Private Sub btF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btF3.Click
        On Error Resume Next
        Dim X1 As Double, X2 As Double, Y1 As Double, Y2 As Double
        Dim bFehler As Integer
        Dim I As Integer
        ' Den MSScriptControl.ScriptControl 32-bit deklarieren
        Dim scScriptCTRL As MSScriptControl.ScriptControl
        ' Each handler builds its own engine, so the three plots share no script state.
        scScriptCTRL = New MSScriptControl.ScriptControl

        Dim txtFX As String
        Dim xxFunktion As String
        Dim yyFunktion As String
        Dim ret As String
        Dim sX1 As String
        Dim sX2 As String
        Dim d1, d2 As Integer
        Dim bY1 As Double
        Dim bY2 As Double
        Dim G As System.Drawing.Graphics
        Dim P As System.Drawing.Pen

        ' Max & Min festlegen
        XminXmaxYminYmax()

        ' Funktion in Puffer aufnehmen
        txtFX = UCase(txtFKT3.Text)
        scScriptCTRL.Language = "VBScript"

        ' Test, ob alle definierten Parameter mit Inhalt
        If InStr(1, txtFX, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If txtFX <> "" Then

            txtFX = Replace(txtFX, ",", ".")

            ' Funktionssyntax testen
            xxFunktion = txtFX
            ' A result other than "OK" stops here, before the box is rewritten or anything is
            ' drawn.
            ret = Formeltest(xxFunktion, Muster)
            If ret <> "OK" Then
                lblErgebnis.Text = ret
                txtFKT3.Focus()
                Exit Sub
            End If

            ' Multiplikationszeichen einfügen
            txtFX = MultiplikationszeichenEinfuegen(txtFX)
            ' The rewritten text replaces the user's entry, so a second click validates the
            ' already completed form.
            txtFKT3.Text = txtFX

            txtFX = Replace(txtFX, ",", ".")
            txtFX = Replace(txtFX, "(PI)", "(3.14159265358979)")
            txtFX = Replace(txtFX, "(E)", "(2.71828182845905)")
            txtFX = Replace(txtFX, "(A)", "(" & txtPA.Text & ")")
            txtFX = Replace(txtFX, "(B)", "(" & txtPB.Text & ")")
            txtFX = Replace(txtFX, "(C)", "(" & txtPC.Text & ")")
            txtFX = Replace(txtFX, "(D)", "(" & txtPD.Text & ")")
            txtFX = Replace(txtFX, "(F)", "(" & txtPF.Text & ")")
            txtFX = Replace(txtFX, "(G)", "(" & txtPG.Text & ")")
            ' This pass converts the decimal commas that came in with the parameter values.
            txtFX = Replace(txtFX, ",", ".")
            lblWarten.Visible = True
            G = Me.lblBG.CreateGraphics()
            P = New System.Drawing.Pen(System.Drawing.Color.Black)
            P.Width = CInt(Me.txtStrich.Text)
            ' The curve colour comes from lblF3, so the three functions can be told apart on the
            ' shared surface.
            P.Color = Me.lblF3.BackColor
            ' bXlog und bYlog - 1 log - 0 linear
            ' Tausender - Aenderung
            If bXlog = 1 Then
                ' X-Teilung
                Select Case dXmax / dXmin
                    Case 10.0#
                        d1 = 1
                    Case 100.0#
                        d1 = 2
                    Case 1000.0
                        d1 = 3
                End Select
            End If
            If bYlog = 1 Then
                ' Y-Teilung
                Select Case dYmax / dYmin
                    Case 10.0#
                        d2 = 1
                    Case 100.0#
                        d2 = 2
                    Case 1000.0
                        d2 = 3
                End Select
            End If
            ' The column layout, X mapping and Y mapping are the same as in btF2_Click, with
            ' identical constants.
            For I = 0 To 428
                If bXlog = 0 Then
                    ' lineare X-Achse
                    X1 = I * (dXmax - dXmin) / 429
                    X2 = (I + 1) * (dXmax - dXmin) / 429
                End If
                If bXlog = 1 Then
                    X1 = dXmin * (10 ^ (I / (429 / d1)))
                    X2 = dXmin * (10 ^ ((I + 1) / (429 / d1)))
                End If
                sX1 = X1.ToString : sX2 = X2.ToString
                sX1 = Replace(sX1, ",", ".") : sX2 = Replace(sX2, ",", ".")
                bFehler = 1
                xxFunktion = Replace(txtFX, "(X)", "(" & sX1 & ")")
                yyFunktion = Replace(txtFX, "(X)", "(" & sX2 & ")")
                ' Funktionswerte ermitteln
                Y1 = CDbl(scScriptCTRL.Eval(xxFunktion))
                ' Y1 and Y2 are computed as a pair. If either Eval fails, for example on the
                ' logarithm of a negative value, Err.Number stays non-zero and the next check
                ' skips the column.
                Y2 = CDbl(scScriptCTRL.Eval(yyFunktion))
                ' Welche Sache hat Rueckgabewert 5 ?
                If Err.Number <> 0 Then GoTo SKIP1
                ' Ist der Funktionswert unterhalb yMin oder groesser yMax, oder ist er gleich yMin oder yMax
                If Y1 <= dYmax And Y1 >= dYmin Then
                    ' Ja
                    If bYlog = 0 Then
                        ' lineare Y-Achse
                        bY1 = 429 - (429 * (Y1 - dYmin)) / (dYmax - dYmin)
                        bY2 = 429 - (429 * (Y2 - dYmin)) / (dYmax - dYmin)
                    End If
                    If bYlog = 1 Then
                        bY1 = 429 + (429 / d2) * (-0.43429 * Math.Log(Y1 / dYmin))
                        bY2 = 429 + (429 / d2) * (-0.43429 * Math.Log(Y2 / dYmin))
                    End If
                    G.DrawLine(P, I, CSng(bY1), I + 1, CSng(bY2))
                End If
SKIP1:
                ' Err.Number is reset per column so that one failed evaluation does not suppress
                ' the rest of the curve.
                bFehler = 0 : Err.Number = 0
            Next
            P.Dispose() : G.Dispose()
        End If
        lblWarten.Visible = False

        Exit Sub
FEHLER:
        If Err.Number = 429 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
            lblWarten.Visible = False
            Exit Sub
        End If
        If bFehler = 1 Then
            MsgBox("Fehler in der 1. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            bFehler = 0 : Err.Number = 0
        End If
        lblWarten.Visible = False
    End Sub

#End Region

#Region " Funktion 4 anzeigen "

    ''' <summary>
    ''' Follows the same procedure as btF2_Click for the formula in txtFKT4, drawn in the back
    ''' colour of lblF4.
    ''' </summary>
    Private Sub btF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btF4.Click
        On Error Resume Next
        Dim X1 As Double, X2 As Double, Y1 As Double, Y2 As Double
        Dim bFehler As Integer
        Dim I As Integer
        ' Den MSScriptControl.ScriptControl 32-bit deklarieren
        Dim scScriptCTRL As MSScriptControl.ScriptControl
        scScriptCTRL = New MSScriptControl.ScriptControl

        Dim txtFX As String
        Dim xxFunktion As String
        Dim yyFunktion As String
        Dim ret As String
        Dim sX1 As String
        Dim sX2 As String
        Dim d1, d2 As Integer
        Dim bY1 As Double
        Dim bY2 As Double
        Dim G As System.Drawing.Graphics
        Dim P As System.Drawing.Pen

        ' Max & Min festlegen
        XminXmaxYminYmax()

        ' Funktion in Puffer aufnehmen
        txtFX = UCase(txtFKT4.Text)
        scScriptCTRL.Language = "VBScript"

        ' Test, ob alle definierten Parameter mit Inhalt
        If InStr(1, txtFX, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, txtFX, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbCrLf & _
                "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If txtFX <> "" Then

            txtFX = Replace(txtFX, ",", ".")

            ' Funktionssyntax testen
            xxFunktion = txtFX
            ' The syntax test receives the text after comma conversion but before multiplication
            ' signs are inserted and before any substitution.
            ret = Formeltest(xxFunktion, Muster)
            If ret <> "OK" Then
                lblErgebnis.Text = ret
                txtFKT4.Focus()
                Exit Sub
            End If


            ' Multiplikationszeichen einfügen
            txtFX = MultiplikationszeichenEinfuegen(txtFX)
            txtFKT4.Text = txtFX

            txtFX = Replace(txtFX, ",", ".")
            txtFX = Replace(txtFX, "(PI)", "(3.14159265358979)")
            txtFX = Replace(txtFX, "(E)", "(2.71828182845905)")
            ' The parameters are substituted after the constants; since each token is matched with
            ' its parentheses, "(A)" cannot touch "(PI)".
            txtFX = Replace(txtFX, "(A)", "(" & txtPA.Text & ")")
            txtFX = Replace(txtFX, "(B)", "(" & txtPB.Text & ")")
            txtFX = Replace(txtFX, "(C)", "(" & txtPC.Text & ")")
            txtFX = Replace(txtFX, "(D)", "(" & txtPD.Text & ")")
            txtFX = Replace(txtFX, "(F)", "(" & txtPF.Text & ")")
            txtFX = Replace(txtFX, "(G)", "(" & txtPG.Text & ")")
            txtFX = Replace(txtFX, ",", ".")
            lblWarten.Visible = True
            G = Me.lblBG.CreateGraphics()
            P = New System.Drawing.Pen(System.Drawing.Color.Black)
            P.Width = CInt(Me.txtStrich.Text)
            ' The curve colour comes from lblF4.
            P.Color = Me.lblF4.BackColor
            ' bXlog und bYlog - 1 log - 0 linear
            ' Tausender - Aenderung
            If bXlog = 1 Then
                ' X-Teilung
                Select Case dXmax / dXmin
                    Case 10.0#
                        d1 = 1
                    Case 100.0#
                        d1 = 2
                    Case 1000.0
                        d1 = 3
                End Select
            End If
            If bYlog = 1 Then
                ' Y-Teilung
                Select Case dYmax / dYmin
                    Case 10.0#
                        d2 = 1
                    Case 100.0#
                        d2 = 2
                    Case 1000.0
                        d2 = 3
                End Select
            End If
            For I = 0 To 428
                If bXlog = 0 Then
                    ' lineare X-Achse
                    X1 = I * (dXmax - dXmin) / 429
                    X2 = (I + 1) * (dXmax - dXmin) / 429
                End If
                If bXlog = 1 Then
                    X1 = dXmin * (10 ^ (I / (429 / d1)))
                    X2 = dXmin * (10 ^ ((I + 1) / (429 / d1)))
                End If
                sX1 = X1.ToString : sX2 = X2.ToString
                sX1 = Replace(sX1, ",", ".") : sX2 = Replace(sX2, ",", ".")
                bFehler = 1
                xxFunktion = Replace(txtFX, "(X)", "(" & sX1 & ")")
                yyFunktion = Replace(txtFX, "(X)", "(" & sX2 & ")")
                ' Funktionswerte ermitteln
                Y1 = CDbl(scScriptCTRL.Eval(xxFunktion))
                ' A failure in either Eval leaves Err.Number set, and the following check then
                ' skips drawing for this column.
                Y2 = CDbl(scScriptCTRL.Eval(yyFunktion))
                ' Welche Sache hat Rueckgabewert 5 ?
                If Err.Number <> 0 Then GoTo SKIP1
                ' Ist der Funktionswert unterhalb yMin oder groesser yMax, oder ist er gleich yMin oder yMax
                If Y1 <= dYmax And Y1 >= dYmin Then
                    ' Ja
                    If bYlog = 0 Then
                        ' lineare Y-Achse
                        bY1 = 429 - (429 * (Y1 - dYmin)) / (dYmax - dYmin)
                        bY2 = 429 - (429 * (Y2 - dYmin)) / (dYmax - dYmin)
                    End If
                    If bYlog = 1 Then
                        bY1 = 429 + (429 / d2) * (-0.43429 * Math.Log(Y1 / dYmin))
                        bY2 = 429 + (429 / d2) * (-0.43429 * Math.Log(Y2 / dYmin))
                    End If
                    G.DrawLine(P, I, CSng(bY1), I + 1, CSng(bY2))
                End If
SKIP1:
                ' Err.Number is reset per column so that later columns can still be drawn.
                bFehler = 0 : Err.Number = 0
            Next
            ' The pen and the Graphics object are disposed once, after the loop.
            P.Dispose() : G.Dispose()
        End If
        ' The wait label is hidden again whether or not a curve was drawn.
        lblWarten.Visible = False

        Exit Sub
FEHLER:
        If Err.Number = 429 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
            lblWarten.Visible = False
            Exit Sub
        End If
        If bFehler = 1 Then
            MsgBox("Fehler in der 1. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            bFehler = 0 : Err.Number = 0
        End If
        lblWarten.Visible = False
    End Sub

#End Region

End Class
