' Plots three more typed formulas on the shared label lblBG, and provides keypad buttons that type
' into txtF. Each plot handler uppercases its formula and turns commas into points. It then has
' Formeltest check the formula against Muster, lets MultiplikationszeichenEinfuegen rewrite it,
' writes the result back and substitutes the bracketed constants. Next it steps x from txtIX1 to
' txtIX2 in txtIntervall sub-intervals and evaluates the formula at x and at the next x with a
' VBScript ScriptControl. It maps both points to pixels through X0max, Y0 and Y0max and draws the
' segment in the colour of lblF3, lblF4 or lblF5. Errors are handled by On Error Resume Next and
' Err.Number checks, not by exceptions.
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

#Region " Textboxen ZWISCHEN und    Buttons    Variablen"

#End Region
#Region " 3. FUNKTION    4. FUNKTION     5. FUNKTION    Buttons und Variablen"
    ''' <summary>
    ''' Draws the third formula, from txtFKT3, when btZ3 is clicked. If Formeltest rejects the text,
    ''' the handler ends before anything is drawn.
    ''' </summary>
    Private Sub btF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZ3.Click
        ' With Resume Next in force for the whole method, a failing statement is skipped and
        ' leaves its code in Err.Number. LoopNummer1F3 and FehlerBerechnungF3 are therefore plain
        ' GoTo targets, not error handlers.
        On Error Resume Next
        '3. - 5. FUNKTION ZEICHNEN:
        Dim GleichungOhneX_1, GleichungOhneX_2, Funktion1_y1, Funktion1_y2, Funktion2_y1, Funktion2_y2 As Double
        Dim Hilfstext1, Hilfstext2, Hilfstext3 As String
        Dim ScriptEngine As MSScriptControl.ScriptControl
        ' The engine is created anew on each click. If creation fails, Resume Next
        ' leaves ScriptEngine as Nothing, and every later member call on it raises error 91.
        ScriptEngine = New MSScriptControl.ScriptControl
        Dim Formelx_1, Formelx_2, ueberpruefe As String
        ' Set to 1 just before each pair of evaluations and back to 0 at the end of the step. The
        ' message in the error block is shown only while it is 1.
        Dim AnzeigeXErstellen As Integer

        ' Uppercasing lets a typed "(x)", "(pi)" or "(e)" match the uppercase patterns that are
        ' replaced below.
        Hilfstext3 = UCase(txtFKT3.Text)  'Bei der Datenübernahmeaus der Textbox -> Großbuchstaben
        ScriptEngine.Language = "VBScript"

        ' An empty box draws nothing and shows no message.
        If Hilfstext3 <> "" Then
            ' Decimal commas become points before the check, so Formeltest sees the same number
            ' format that VBScript will later get.
            Hilfstext3 = Replace(Hilfstext3, ",", ".") 'ganzes KOMMA ERSETZEN
            Hilfstext1 = Hilfstext3
            ' Any result other than the exact string "OK" is treated as a message. It is shown in
            ' lblErgebnis and focus returns to the box.
            ueberpruefe = Formeltest(Hilfstext1, Muster) 'Überprüfung des Ausdruckes
            If ueberpruefe <> "OK" Then
                lblErgebnis.Text = ueberpruefe
                txtFKT3.Focus()
                Exit Sub
            End If

            ' The rewritten formula is written back to txtFKT3, so the user sees the form that is
            ' plotted. A later click starts from that text.
            Hilfstext3 = MultiplikationszeichenEinfuegen(Hilfstext3)
            txtFKT3.Text = Hilfstext3
            Hilfstext3 = Replace(Hilfstext3, ",", ".") 'ganzes KOMMA ERSETZEN
            ' Only the bracketed forms are replaced, which are the forms the (PI) and (E) keypad
            ' buttons insert. A bare PI or E reaches VBScript unchanged.
            Hilfstext3 = Replace(Hilfstext3, "(PI)", "(3.14159265358979)")  ' PI   ist als 3.14159265358979 eingesetzt
            Hilfstext3 = Replace(Hilfstext3, "(E)", "(2.71828182845905)")  ' E ist eine Eulersche Zahl und ist als solches eingeführt
            Hilfstext3 = Replace(Hilfstext3, ",", ".") 'ganzes KOMMA ERSETZEN

            Dim FunktionZeichnen As System.Drawing.Graphics
            ' CreateGraphics paints straight onto lblBG. The lines are not stored, so a repaint of
            ' the label erases them.
            FunktionZeichnen = lblBG.CreateGraphics()
            Dim Zeichenstift As New System.Drawing.Pen(Drawing.Color.Black) 'Stiftgröße und Farbe
            ' The width comes from txtStrich and the colour from the lblF3 swatch. The black in
            ' the constructor is overwritten on the next line.
            Zeichenstift.Width = CInt(txtStrich.Text)
            Zeichenstift.Color = lblF3.BackColor
            ' The number of sub-intervals, converted implicitly from the text. Example: txtIX1 =
            ' -5, txtIX2 = 5 and Anzahl = 100 give a step of 0.1 and 101 samples from -5 to 5.
            Dim Anzahl As Integer = txtIntervall.Text

            ' Equal x limits would give the For loop a step of zero, so x would never advance, and
            ' would also zero the divisor of the pixel mapping. Both drawing objects are disposed
            ' before leaving.
            If txtIX2.Text - txtIX1.Text = 0 Then
                FunktionZeichnen.Dispose()
                Zeichenstift.Dispose()
                Exit Sub
            End If

            ' Start, end and step are evaluated once, when the loop begins. If txtIX2 is below
            ' txtIX1, the step is negative and x runs downward.
            For x As Double = txtIX1.Text To txtIX2.Text Step (txtIX2.Text - txtIX1.Text) / Anzahl
                'Test, ob Fehler bei den Berechnungen entsteht, z.B. Wurzel (-1) o. LOG(0)
                'Dadurch wird die gesamte Berechnung nicht gestoppt!

                Formelx_1 = Replace(x, ",", ".") ' Aktueller Funktionsausdruck
                ' x becomes text in the current culture, which may use a decimal comma, so the
                ' comma is swapped for a point that VBScript reads as part of one number.
                ' Formelx_2 is x plus one step, so the last segment can reach up to one step past
                ' txtIX2.
                Formelx_2 = Replace(x + (txtIX2.Text - txtIX1.Text) / Anzahl, ",", ".") ' Nächster Funktionsausdruck
                AnzeigeXErstellen = 1

                ' Only the bracketed token "(X)" is replaced. The number is wrapped in brackets
                ' again, so a negative x such as -0.5 stays a single operand.
                Hilfstext1 = Replace(Hilfstext3, "(X)", "(" & Formelx_1 & ")")
                Hilfstext2 = Replace(Hilfstext3, "(X)", "(" & Formelx_2 & ")")
                ' Each step evaluates both ends of its own segment. Every inner x is therefore
                ' evaluated twice: once as the end of one segment and once as the start of the
                ' next.
                Funktion1_y1 = ScriptEngine.Eval(Hilfstext1)
                Funktion2_y1 = ScriptEngine.Eval(Hilfstext2)

                ' Error 5 skips only this segment, so gaps appear where the function is undefined.
                ' Any other error leaves the loop, and the segments already drawn stay
                ' on screen.
                If Err.Number = 5 Then
                    GoTo LoopNummer1F3 'Dann fängt die nächste Berechnung an
                ElseIf Err.Number > 0 Then
                    ' For any other code, the pen and graphics are disposed here, because the jump
                    ' skips the disposal after the loop.
                    FunktionZeichnen.Dispose()
                    Zeichenstift.Dispose()
                    GoTo FehlerBerechnungF3
                End If


                ' Only the first y is tested against the open interval (txtIY1, txtIY2); the
                ' second end of the segment may lie outside it. The text limits are converted to
                ' numbers for the comparison.
                If Funktion1_y1 < txtIY2.Text And Funktion1_y1 > txtIY1.Text Then
                    'Das Ergebnis ist ok!
                    GleichungOhneX_1 = 0 + (x - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                    GleichungOhneX_2 = 0 + ((x + (txtIX2.Text - txtIX1.Text) / Anzahl) - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                    ' Screen rows grow downward, so the scaled y is subtracted from Y0, the row
                    ' where y = 0 lands. Example: Y0 = 200, Y0max = 400 and limits -10..10 give y
                    ' = 5 the row 200 - 5 * 400 / 20 = 100.
                    Funktion1_y2 = Y0 - Funktion1_y1 * Y0max / (txtIY2.Text - txtIY1.Text)
                    Funktion2_y2 = Y0 - Funktion2_y1 * Y0max / (txtIY2.Text - txtIY1.Text)

                    ' A second check, again on the first endpoint only: its row must lie strictly
                    ' between 0 and Y0max.
                    If Funktion1_y2 > 0 And Funktion1_y2 < Y0max Then
                        FunktionZeichnen.DrawLine(Zeichenstift, CSng(GleichungOhneX_1), CSng(Funktion1_y2), CSng(GleichungOhneX_2), CSng(Funktion2_y2))
                    End If
                End If

' Reached both normally and through the error-5 jump. Clearing Err.Number here stops one step's
' error from being seen by the next step's check.
LoopNummer1F3:
                AnzeigeXErstellen = 0
                Err.Number = 0

            Next x
            ' Disposal after a full run. The early exits above dispose on their own paths.
            FunktionZeichnen.Dispose()
            Zeichenstift.Dispose()
        End If
        ' Stops normal flow from falling into the error block below.
        Exit Sub

' Reached only through the GoTo in the loop, with Err.Number still holding the code that caused
' the jump.
FehlerBerechnungF3:
        ' Code 91 is tested first and reported as a script-control registration problem, whatever
        ' the flag says.
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbNewLine & CStr(Err.Number))
            Exit Sub
        ElseIf AnzeigeXErstellen = 1 Then
            MsgBox("Fehler in der 3. Funktion" & vbNewLine & CStr(Err.Number), MsgBoxStyle.Critical)
            AnzeigeXErstellen = 0
            Err.Number = 0
        End If

    End Sub

    ''' <summary>
    ''' Same steps as btF3_Click, applied to txtFKT4. It is wired to btZ4, draws in the colour of
    ''' lblF4 and uses its own labels LoopNummer1F4 and FehlerBerechnungF4.
    ''' </summary>
    Private Sub btF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZ4.Click
        On Error Resume Next
        '3. - 5. FUNKTION ZEICHNEN:
        Dim GleichungOhneX_1, GleichungOhneX_2, Funktion1_y1, Funktion1_y2, Funktion2_y1, Funktion2_y2 As Double
        Dim Hilfstext1, Hilfstext2, Hilfstext3 As String
        Dim ScriptEngine As MSScriptControl.ScriptControl
        ScriptEngine = New MSScriptControl.ScriptControl
        Dim Formelx_1, Formelx_2, ueberpruefe As String
        Dim AnzeigeXErstellen As Integer

        Hilfstext3 = UCase(txtFKT4.Text)  'Bei der Datenübernahmeaus der Textbox -> Großbuchstaben
        ScriptEngine.Language = "VBScript"

        If Hilfstext3 <> "" Then
            Hilfstext3 = Replace(Hilfstext3, ",", ".") 'ganzes KOMMA ERSETZEN
            Hilfstext1 = Hilfstext3
            ueberpruefe = Formeltest(Hilfstext1, Muster) 'Überprüfung des Ausdruckes
            If ueberpruefe <> "OK" Then
                lblErgebnis.Text = ueberpruefe
                txtFKT4.Focus()
                Exit Sub
            End If

            Hilfstext3 = MultiplikationszeichenEinfuegen(Hilfstext3)
            ' The box is overwritten with the rewritten formula, as for the third function.
            txtFKT4.Text = Hilfstext3
            Hilfstext3 = Replace(Hilfstext3, ",", ".") 'ganzes KOMMA ERSETZEN
            Hilfstext3 = Replace(Hilfstext3, "(PI)", "(3.14159265358979)")  ' PI   ist als 3.14159265358979 eingesetzt
            Hilfstext3 = Replace(Hilfstext3, "(E)", "(2.71828182845905)")  ' E ist eine Eulersche Zahl und ist als solches eingeführt
            Hilfstext3 = Replace(Hilfstext3, ",", ".") 'ganzes KOMMA ERSETZEN

            Dim FunktionZeichnen As System.Drawing.Graphics
            FunktionZeichnen = lblBG.CreateGraphics()
            Dim Zeichenstift As New System.Drawing.Pen(Drawing.Color.Black) 'Stiftgröße und Farbe
            Zeichenstift.Width = CInt(txtStrich.Text)
            Zeichenstift.Color = lblF4.BackColor
            Dim Anzahl As Integer = txtIntervall.Text

            ' This guard prevents a zero loop step and a zero divisor in the x mapping, as in
            ' btF3_Click.
            If txtIX2.Text - txtIX1.Text = 0 Then
                FunktionZeichnen.Dispose()
                Zeichenstift.Dispose()
                Exit Sub
            End If

            For x As Double = txtIX1.Text To txtIX2.Text Step (txtIX2.Text - txtIX1.Text) / Anzahl
                'Test, ob Fehler bei den Berechnungen entsteht, z.B. Wurzel (-1) o. LOG(0)
                'Dadurch wird die gesamte Berechnung nicht gestoppt!

                Formelx_1 = Replace(x, ",", ".") ' Aktueller Funktionsausdruck
                Formelx_2 = Replace(x + (txtIX2.Text - txtIX1.Text) / Anzahl, ",", ".") ' Nächster Funktionsausdruck
                AnzeigeXErstellen = 1

                Hilfstext1 = Replace(Hilfstext3, "(X)", "(" & Formelx_1 & ")")
                Hilfstext2 = Replace(Hilfstext3, "(X)", "(" & Formelx_2 & ")")
                Funktion1_y1 = ScriptEngine.Eval(Hilfstext1)
                Funktion2_y1 = ScriptEngine.Eval(Hilfstext2)

                ' Code 5 leaves a gap at this segment only. Any other code ends the plot, leaving
                ' the segments already drawn on screen.
                If Err.Number = 5 Then
                    GoTo LoopNummer1F4 'Dann fängt die nächste Berechnung an
                ElseIf Err.Number > 0 Then
                    FunktionZeichnen.Dispose()
                    Zeichenstift.Dispose()
                    GoTo FehlerBerechnungF4
                End If

                ' Clipping tests only the first y, in data units, and then in pixels, as in
                ' btF3_Click.
                If Funktion1_y1 < txtIY2.Text And Funktion1_y1 > txtIY1.Text Then
                    'Das Ergebnis ist ok!
                    GleichungOhneX_1 = 0 + (x - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                    GleichungOhneX_2 = 0 + ((x + (txtIX2.Text - txtIX1.Text) / Anzahl) - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                    Funktion1_y2 = Y0 - Funktion1_y1 * Y0max / (txtIY2.Text - txtIY1.Text)
                    Funktion2_y2 = Y0 - Funktion2_y1 * Y0max / (txtIY2.Text - txtIY1.Text)

                    If Funktion1_y2 > 0 And Funktion1_y2 < Y0max Then
                        FunktionZeichnen.DrawLine(Zeichenstift, CSng(GleichungOhneX_1), CSng(Funktion1_y2), CSng(GleichungOhneX_2), CSng(Funktion2_y2))
                    End If
                End If

LoopNummer1F4:
                AnzeigeXErstellen = 0
                Err.Number = 0

            Next x
            FunktionZeichnen.Dispose()
            Zeichenstift.Dispose()
        End If
        Exit Sub

FehlerBerechnungF4:
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbNewLine & CStr(Err.Number))
            Exit Sub
        ElseIf AnzeigeXErstellen = 1 Then
            ' The message names the fourth function so the user knows which box to correct.
            MsgBox("Fehler in der 4. Funktion" & vbNewLine & CStr(Err.Number), MsgBoxStyle.Critical)
            AnzeigeXErstellen = 0
            Err.Number = 0
        End If

    End Sub

    ''' <summary>
    ''' The same algorithm applied to txtHilfsgleichung. It is wired to btZHG, draws in the colour
    ''' of lblF5, and its error message calls it the fifth function.
    ''' </summary>
    Private Sub btF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZHG.Click
        On Error Resume Next
        '3. - 5. FUNKTION ZEICHNEN:
        Dim GleichungOhneX_1, GleichungOhneX_2, Funktion1_y1, Funktion1_y2, Funktion2_y1, Funktion2_y2 As Double
        Dim Hilfstext1, Hilfstext2, Hilfstext3 As String
        Dim ScriptEngine As MSScriptControl.ScriptControl
        ScriptEngine = New MSScriptControl.ScriptControl
        Dim Formelx_1, Formelx_2, ueberpruefe As String
        Dim AnzeigeXErstellen As Integer

        Hilfstext3 = UCase(txtHilfsgleichung.Text)  'Bei der Datenübernahmeaus der Textbox -> Großbuchstaben
        ScriptEngine.Language = "VBScript"

        If Hilfstext3 <> "" Then
            Hilfstext3 = Replace(Hilfstext3, ",", ".") 'ganzes KOMMA ERSETZEN
            Hilfstext1 = Hilfstext3
            ueberpruefe = Formeltest(Hilfstext1, Muster) 'Überprüfung des Ausdruckes
            If ueberpruefe <> "OK" Then
                lblErgebnis.Text = ueberpruefe
                txtHilfsgleichung.Focus()
                Exit Sub
            End If

            Hilfstext3 = MultiplikationszeichenEinfuegen(Hilfstext3)
            ' The auxiliary-equation box is also overwritten with the rewritten formula.
            txtHilfsgleichung.Text = Hilfstext3
            Hilfstext3 = Replace(Hilfstext3, ",", ".") 'ganzes KOMMA ERSETZEN
            Hilfstext3 = Replace(Hilfstext3, "(PI)", "(3.14159265358979)")  ' PI   ist als 3.14159265358979 eingesetzt
            Hilfstext3 = Replace(Hilfstext3, "(E)", "(2.71828182845905)")  ' E ist eine Eulersche Zahl und ist als solches eingeführt
            Hilfstext3 = Replace(Hilfstext3, ",", ".") 'ganzes KOMMA ERSETZEN

            Dim FunktionZeichnen As System.Drawing.Graphics
            FunktionZeichnen = lblBG.CreateGraphics()
            Dim Zeichenstift As New System.Drawing.Pen(Drawing.Color.Black) 'Stiftgröße und Farbe
            Zeichenstift.Width = CInt(txtStrich.Text)
            Zeichenstift.Color = lblF5.BackColor
            Dim Anzahl As Integer = txtIntervall.Text

            If txtIX2.Text - txtIX1.Text = 0 Then
                FunktionZeichnen.Dispose()
                Zeichenstift.Dispose()
                Exit Sub
            End If

            For x As Double = txtIX1.Text To txtIX2.Text Step (txtIX2.Text - txtIX1.Text) / Anzahl
                'Test, ob Fehler bei den Berechnungen entsteht, z.B. Wurzel (-1) o. LOG(0)
                'Dadurch wird die gesamte Berechnung nicht gestoppt!

                Formelx_1 = Replace(x, ",", ".") ' Aktueller Funktionsausdruck
                Formelx_2 = Replace(x + (txtIX2.Text - txtIX1.Text) / Anzahl, ",", ".") ' Nächster Funktionsausdruck
                AnzeigeXErstellen = 1

                Hilfstext1 = Replace(Hilfstext3, "(X)", "(" & Formelx_1 & ")")
                Hilfstext2 = Replace(Hilfstext3, "(X)", "(" & Formelx_2 & ")")
                Funktion1_y1 = ScriptEngine.Eval(Hilfstext1)
                Funktion2_y1 = ScriptEngine.Eval(Hilfstext2)

                ' Code 5, as from SQR or LOG of a bad argument, skips only this segment; other
                ' codes end the plot.
                If Err.Number = 5 Then
                    GoTo LoopNummer1F5 'Dann fängt die nächste Berechnung an
                ElseIf Err.Number > 0 Then
                    FunktionZeichnen.Dispose()
                    Zeichenstift.Dispose()
                    GoTo FehlerBerechnungF5
                End If


                If Funktion1_y1 < txtIY2.Text And Funktion1_y1 > txtIY1.Text Then
                    'Das Ergebnis ist ok!
                    GleichungOhneX_1 = 0 + (x - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                    GleichungOhneX_2 = 0 + ((x + (txtIX2.Text - txtIX1.Text) / Anzahl) - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * X0max
                    Funktion1_y2 = Y0 - Funktion1_y1 * Y0max / (txtIY2.Text - txtIY1.Text)
                    Funktion2_y2 = Y0 - Funktion2_y1 * Y0max / (txtIY2.Text - txtIY1.Text)

                    If Funktion1_y2 > 0 And Funktion1_y2 < Y0max Then
                        FunktionZeichnen.DrawLine(Zeichenstift, CSng(GleichungOhneX_1), CSng(Funktion1_y2), CSng(GleichungOhneX_2), CSng(Funktion2_y2))
                    End If
                End If

LoopNummer1F5:
                AnzeigeXErstellen = 0
                Err.Number = 0

            Next x
            FunktionZeichnen.Dispose()
            Zeichenstift.Dispose()
        End If
        Exit Sub

FehlerBerechnungF5:
        ' Code 91 gets the registration message; any other code from the loop gets the
        ' fifth-function message.
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbNewLine & CStr(Err.Number))
            Exit Sub
        ElseIf AnzeigeXErstellen = 1 Then
            MsgBox("Fehler in der 5. Funktion" & vbNewLine & CStr(Err.Number), MsgBoxStyle.Critical)
            AnzeigeXErstellen = 0
            Err.Number = 0
        End If

    End Sub
#End Region

#Region "Button"

    ''' <summary>
    ''' Keypad handler: assigning SelectedText replaces any selection in txtF with "1", or inserts
    ''' it at the caret, and leaves the caret after the inserted text. Every keypad handler below
    ''' follows the same pattern with a different token.
    ''' </summary>
    Private Sub bt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "1"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub bt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "2"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub bt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "3"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub bt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "4"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub bt5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt5.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "5"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub bt6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt6.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "6"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub bt7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt7.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "7"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub bt8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt8.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "8"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub bt9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt9.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "9"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub bt0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt0.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "0"

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' Inserts a decimal comma. The plot handlers turn commas into points before a formula is
    ''' evaluated.
    ''' </summary>
    Private Sub btKom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btKom.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = ","

            Position = Len(.Text)
        End With

    End Sub

    Private Sub btPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPlus.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "+"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub btMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMinus.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "-"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub btMal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMal.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "*"

            Position = Len(.Text)
        End With

    End Sub

    Private Sub btDurch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDurch.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "/"

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' Inserts the power operator, which VBScript evaluates with ^.
    ''' </summary>
    Private Sub btHoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHoch.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "^"

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' Opens a bracket. Nothing here checks that brackets are balanced.
    ''' </summary>
    Private Sub btKA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btKA.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "("

            Position = Len(.Text)
        End With

    End Sub

    Private Sub btKZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btKZ.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = ")"

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' E is inserted in brackets because the plot handlers replace only the bracketed form with the
    ''' constant.
    ''' </summary>
    Private Sub btE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btE.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "(E)"

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' PI is inserted in brackets for the same reason: only "(PI)" is replaced with its value
    ''' before evaluation.
    ''' </summary>
    Private Sub btPi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPI.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "(PI)"

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' Function buttons insert only the name and the opening bracket; the user closes it with the
    ''' ")" button.
    ''' </summary>
    Private Sub btEXP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEXP.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "EXP("

            Position = Len(.Text)
        End With

    End Sub

    Private Sub btSIN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSIN.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "SIN("

            Position = Len(.Text)
        End With

    End Sub

    Private Sub btCOS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCOS.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "COS("

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' Near the poles of TAN the values grow without bound. The range checks in the plot loop then
    ''' skip those segments.
    ''' </summary>
    Private Sub btTAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btTAN.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "TAN("

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' In VBScript, ATN returns its angle in radians.
    ''' </summary>
    Private Sub btATN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btATN.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "ATN("

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' In VBScript, SGN returns -1, 0 or 1, so a plot of it shows steps.
    ''' </summary>
    Private Sub btSGN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSGN.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "SGN("

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' INT rounds down while FIX cuts toward zero: INT(-2.5) gives -3, but FIX(-2.5) gives -2.
    ''' </summary>
    Private Sub btINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btINT.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "INT("

            Position = Len(.Text)
        End With

    End Sub

    Private Sub btFIX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFIX.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "FIX("

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' In VBScript, SQR of a negative number raises error 5, which the plot loop turns into a gap.
    ''' </summary>
    Private Sub btSQR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSQR.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "SQR("

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' In VBScript, LOG is the natural logarithm. LOG(0) or a negative argument raises error 5,
    ''' which also becomes a gap.
    ''' </summary>
    Private Sub btLOG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLOG.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "LOG("

            Position = Len(.Text)
        End With

    End Sub

    ''' <summary>
    ''' ABS removes the sign, so ABS(-3) and ABS(3) both give 3.
    ''' </summary>
    Private Sub btABS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btABS.Click
        Dim Position As Integer

        With txtF
            Position = .SelectionStart + .SelectionLength
            .SelectedText = "ABS("

            Position = Len(.Text)
        End With

    End Sub
#End Region

End Class
