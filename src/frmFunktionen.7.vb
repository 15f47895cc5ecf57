' Plots user-entered formulas as curves on the label lblBG, with one click handler per function
' slot, each evaluating the formula text through a VBScript ScriptControl. Each handler
' upper-cases the formula and rejects it if a parameter placeholder such as (A) has an empty box.
' It then lets Formeltest check it against Muster, rewrites it with
' MultiplikationszeichenEinfuegen, and substitutes constants and parameter values. Next it samples
' the interval txtIX1..txtIX2 in txtIntervall steps, evaluates each point and its successor, and
' draws a segment between them, scaled by X0max and Y0. The two handlers differ only in formula
' box, line colour and error text.
Partial Public Class frmFunktionen
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Errors are handled inline by reading Err.Number after each step, because On Error Resume
	''' Next lets execution continue past any failing line.
	''' </summary>
	Private Sub btF4_Click(sender As Object, e As EventArgs) Handles btF4.Click
		On Error Resume Next

		Dim x As Double
		Dim x0 As Double

		Dim Y1 As Double
		Dim Y2 As Double

		Dim Fehler As Integer

		Dim Fkt, FKT1, FKT12 As String
		Dim Ergebnis, Ergebnis2 As Double

		Dim Scriptmsg As MSScriptControl.ScriptControl

		Dim s1, s2, Meldung As String

		Dim xNULL As Double

		Dim gr As Graphics
		Dim anzahl As Integer
		Dim p As Pen

		Scriptmsg = New MSScriptControl.ScriptControl

		' Upper-casing lets the placeholder searches below, such as (A) and (X), match whatever
		' case the user typed.
		Fkt = UCase(Me.txtFKT4.Text)

		' Sprache festlegen
		Scriptmsg.Language = "VBScript"

		'Es wurden keine Zahlen eingegeben!
		If InStr(1, Fkt, "(A)") > 0 And Me.txtPA.Text = "" Then
			MsgBox("Parameter A ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If
		If InStr(1, Fkt, "(B)") > 0 And Me.txtPB.Text = "" Then
			MsgBox("Parameter B ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If
		If InStr(1, Fkt, "(C)") > 0 And Me.txtPC.Text = "" Then
			MsgBox("Parameter C ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If
		If InStr(1, Fkt, "(D)") > 0 And Me.txtPD.Text = "" Then
			MsgBox("Parameter D ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If
		If InStr(1, Fkt, "(F)") > 0 And Me.txtPF.Text = "" Then
			MsgBox("Parameter F ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If
		If InStr(1, Fkt, "(G)") > 0 And Me.txtPG.Text = "" Then
			MsgBox("Parameter G ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If

		If Fkt <> "" Then
			' VBScript Eval expects a dot as the decimal separator, so comma decimals are turned
			' into dots before the formula test.
			Fkt = Replace(Fkt, ",", ".")
			FKT1 = Fkt
			Meldung = Formeltest(FKT1, Muster)
			If Meldung = "OK" Then
			Else
				lblErgebnis.Text = Meldung
				Me.txtFKT4.Focus()
				Exit Sub
			End If
			Fkt = MultiplikationszeichenEinfuegen(Fkt)
			' The rewritten formula is written back so the box shows what is actually plotted.
			Me.txtFKT4.Text = Fkt
			Fkt = Replace(Fkt, ",", ".")
			Fkt = Replace(Fkt, "(PI)", "(3.14159265358979)")
			Fkt = Replace(Fkt, "(E)", "(2.71828182845905)")
			' Only placeholders in parentheses are replaced, and each value stays wrapped, so a
			' parameter of -2 becomes (-2) and keeps its sign inside products and powers.
			Fkt = Replace(Fkt, "(A)", "(" & Me.txtPA.Text & ")")
			Fkt = Replace(Fkt, "(B)", "(" & Me.txtPB.Text & ")")
			Fkt = Replace(Fkt, "(C)", "(" & Me.txtPC.Text & ")")
			Fkt = Replace(Fkt, "(D)", "(" & Me.txtPD.Text & ")")
			Fkt = Replace(Fkt, "(F)", "(" & Me.txtPF.Text & ")")
			Fkt = Replace(Fkt, "(G)", "(" & Me.txtPG.Text & ")")

			' Parameter boxes may hold comma decimals, so the separator is normalised again after
			' substitution.
			Fkt = Replace(Fkt, ",", ".")

			lblWarten.Visible = True

			gr = lblBG.CreateGraphics

			p = New Pen(Color.Black)
			p.Width = CInt(Me.txtStrich.Text)
			p.Color = Me.lblF4.BackColor

			anzahl = Me.txtIntervall.Text

			' Equal bounds would give a step of zero, and the For loop would never advance, so the
			' handler stops here after releasing the pen and graphics.
			If CDbl(Me.txtIX2.Text) = CDbl(Me.txtIX1.Text) Then
				p.Dispose()
				gr.Dispose()
				lblWarten.Visible = False
				Exit Sub
			End If

			' The step splits the range into anzahl parts: from -5 to 5 with anzahl 100 the step
			' is 0.1, and each pass draws the segment from x to x + 0.1.
			For x = CDbl(Me.txtIX1.Text) To CDbl(Me.txtIX2.Text) Step (CDbl(Me.txtIX2.Text) - CDbl(Me.txtIX1.Text)) / anzahl
				' Converting the Double to text uses the current culture, so the comma is swapped
				' to keep the inserted number valid VBScript.
				s1 = Replace(x, ",", ".")
				s2 = Replace(x + (CDbl(Me.txtIX2.Text) - CDbl(Me.txtIX1.Text)) / anzahl, ",", ".")
				' Fehler = 1 marks an evaluation in progress, which ERROR1 requires before it
				' reports a formula error.
				Fehler = 1
				FKT1 = Replace(Fkt, "(X)", "(" & s1 & ")")
				FKT12 = Replace(Fkt, "(X)", "(" & s2 & ")")
				Y1 = CDbl(Scriptmsg.Eval(FKT1))
				Y2 = CDbl(Scriptmsg.Eval(FKT12))

				' Under On Error Resume Next, error 5 from Eval (for example Sqr or Log outside
				' their domain) only skips this point and leaves a gap in the curve. Other errors
				' stop the plot with a message.
				If Err.Number = 5 Then

				ElseIf Err.Number > 0 Then
					If p IsNot Nothing Then p.Dispose()
					If gr IsNot Nothing Then gr.Dispose()
					GoTo ERROR1
				Else

					' A point is drawn only when its first y value lies strictly inside the window
					' txtIY1..txtIY2.
					If Y1 < CDbl(Me.txtIY2.Text) And Y1 > CDbl(Me.txtIY1.Text) Then

						' Maps x linearly onto 0..X0max pixels: with range -5..5 and X0max 400, x
						' = 0 gives 200 and the next point x = 0.1 gives xNULL = 204.
						x0 = 0 + (x - CDbl(Me.txtIX1.Text)) / (CDbl(Me.txtIX2.Text) - CDbl(Me.txtIX1.Text)) * X0max

						xNULL = 0 + ((x + (CDbl(Me.txtIX2.Text) - CDbl(Me.txtIX1.Text)) / anzahl) - CDbl(Me.txtIX1.Text)) / (CDbl(Me.txtIX2.Text) - CDbl(Me.txtIX1.Text)) * X0max

						' Screen rows grow downward, so y is subtracted from Y0, the row where y =
						' 0, at a scale of X0max per y range. With Y0 200, X0max 400 and y range
						' -5..5, Y1 = 2 gives 200 - 80 = 120.
						Ergebnis = Y0 - Y1 * X0max / (CDbl(Me.txtIY2.Text) - CDbl(Me.txtIY1.Text))
						Ergebnis2 = Y0 - Y2 * X0max / (CDbl(Me.txtIY2.Text) - CDbl(Me.txtIY1.Text))

						' The segment is drawn only when its start row falls strictly between 0
						' and X0max.
						If Ergebnis > 0 And Ergebnis < X0max Then
							gr.DrawLine(p, CInt(x0), CInt(Ergebnis), CInt(xNULL), CInt(Ergebnis2))
						End If

					End If
				End If
				Fehler = 0
				' The error state survives under On Error Resume Next, so it is cleared each pass;
				' otherwise one failed point would decide the branch for every later point.
				Err.Number = 0
			Next x
			If p IsNot Nothing Then p.Dispose()
			If gr IsNot Nothing Then gr.Dispose()

		End If

		lblWarten.Visible = False

		Exit Sub

ERROR1:
		' Error 91 is reported with the msscript.ocx registration message.
		If Err.Number = 91 Then
			MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & CStr(Err.Number))
			lblWarten.Visible = False
			Exit Sub
		ElseIf Fehler = 1 Then
			' Any other error raised while Fehler is 1 is shown with its number and description as
			' an error in the fourth function.
			MsgBox("Fehler in der 4. Funktion" & vbCrLf & CStr(Err.Number) & vbCrLf & Err.Description, MsgBoxStyle.Critical)
			Fehler = 0
			Err.Number = 0
			lblWarten.Visible = False

		End If
	End Sub

	''' <summary>
	''' Same procedure as btF4_Click for the fifth slot, reading txtFKT5 and drawing in the colour
	''' of lblF5; steps and scaling are identical, so a change to one handler normally has to be
	''' repeated in the other.
	''' </summary>
	Private Sub btF5_Click(sender As Object, e As EventArgs) Handles btF5.Click
		On Error Resume Next

		Dim x As Double
		Dim x0 As Double

		Dim Y1 As Double
		Dim Y2 As Double

		Dim Fehler As Integer

		Dim Fkt, FKT1, FKT12 As String
		Dim Ergebnis, Ergebnis2 As Double

		Dim Scriptmsg As MSScriptControl.ScriptControl

		Dim s1, s2, Meldung As String

		Dim xNULL As Double

		Dim gr As Graphics
		Dim anzahl As Integer
		Dim p As Pen

		Scriptmsg = New MSScriptControl.ScriptControl

		Fkt = UCase(Me.txtFKT5.Text)

		' Sprache festlegen
		Scriptmsg.Language = "VBScript"

		'Es wurden keine Zahlen eingegeben!
		If InStr(1, Fkt, "(A)") > 0 And Me.txtPA.Text = "" Then
			MsgBox("Parameter A ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If
		If InStr(1, Fkt, "(B)") > 0 And Me.txtPB.Text = "" Then
			MsgBox("Parameter B ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If
		If InStr(1, Fkt, "(C)") > 0 And Me.txtPC.Text = "" Then
			MsgBox("Parameter C ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If
		If InStr(1, Fkt, "(D)") > 0 And Me.txtPD.Text = "" Then
			MsgBox("Parameter D ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If
		If InStr(1, Fkt, "(F)") > 0 And Me.txtPF.Text = "" Then
			MsgBox("Parameter F ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If
		If InStr(1, Fkt, "(G)") > 0 And Me.txtPG.Text = "" Then
			MsgBox("Parameter G ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
			Exit Sub
		End If

		If Fkt <> "" Then
			Fkt = Replace(Fkt, ",", ".")
			FKT1 = Fkt
			Meldung = Formeltest(FKT1, Muster)
			If Meldung = "OK" Then
			Else
				lblErgebnis.Text = Meldung
				Me.txtFKT5.Focus()
				Exit Sub
			End If
			Fkt = MultiplikationszeichenEinfuegen(Fkt)
			Me.txtFKT5.Text = Fkt

			Fkt = Replace(Fkt, ",", ".")
			Fkt = Replace(Fkt, "(PI)", "(3.14159265358979)")
			Fkt = Replace(Fkt, "(E)", "(2.71828182845905)")
			Fkt = Replace(Fkt, "(A)", "(" & Me.txtPA.Text & ")")
			Fkt = Replace(Fkt, "(B)", "(" & Me.txtPB.Text & ")")
			Fkt = Replace(Fkt, "(C)", "(" & Me.txtPC.Text & ")")
			Fkt = Replace(Fkt, "(D)", "(" & Me.txtPD.Text & ")")
			Fkt = Replace(Fkt, "(F)", "(" & Me.txtPF.Text & ")")
			Fkt = Replace(Fkt, "(G)", "(" & Me.txtPG.Text & ")")

			Fkt = Replace(Fkt, ",", ".")

			lblWarten.Visible = True

			gr = lblBG.CreateGraphics

			p = New Pen(Color.Black)
			p.Width = CInt(Me.txtStrich.Text)
			p.Color = Me.lblF5.BackColor

			anzahl = Me.txtIntervall.Text

			' As for the fourth function, equal x bounds would give a zero step and a loop that
			' never ends.
			If CDbl(Me.txtIX2.Text) = CDbl(Me.txtIX1.Text) Then
				p.Dispose()
				gr.Dispose()
				lblWarten.Visible = False
				Exit Sub
			End If

			For x = CDbl(Me.txtIX1.Text) To CDbl(Me.txtIX2.Text) Step (CDbl(Me.txtIX2.Text) - CDbl(Me.txtIX1.Text)) / anzahl
				s1 = Replace(x, ",", ".")
				s2 = Replace(x + (CDbl(Me.txtIX2.Text) - CDbl(Me.txtIX1.Text)) / anzahl, ",", ".")
				Fehler = 1
				FKT1 = Replace(Fkt, "(X)", "(" & s1 & ")")
				FKT12 = Replace(Fkt, "(X)", "(" & s2 & ")")
				Y1 = CDbl(Scriptmsg.Eval(FKT1))
				Y2 = CDbl(Scriptmsg.Eval(FKT12))

				' Error 5 from Eval leaves a gap at this point; any other error ends the plot
				' through ERROR1.
				If Err.Number = 5 Then

				ElseIf Err.Number > 0 Then
					If p IsNot Nothing Then p.Dispose()
					If gr IsNot Nothing Then gr.Dispose()
					GoTo ERROR1
				Else

					If Y1 < CDbl(Me.txtIY2.Text) And Y1 > CDbl(Me.txtIY1.Text) Then

						x0 = 0 + (x - CDbl(Me.txtIX1.Text)) / (CDbl(Me.txtIX2.Text) - CDbl(Me.txtIX1.Text)) * X0max

						xNULL = 0 + ((x + (CDbl(Me.txtIX2.Text) - CDbl(Me.txtIX1.Text)) / anzahl) - CDbl(Me.txtIX1.Text)) / (CDbl(Me.txtIX2.Text) - CDbl(Me.txtIX1.Text)) * X0max

						' Same mapping as the fourth function: row Y0 is y = 0, and X0max pixels
						' span the whole y window.
						Ergebnis = Y0 - Y1 * X0max / (CDbl(Me.txtIY2.Text) - CDbl(Me.txtIY1.Text))
						Ergebnis2 = Y0 - Y2 * X0max / (CDbl(Me.txtIY2.Text) - CDbl(Me.txtIY1.Text))

						If Ergebnis > 0 And Ergebnis < X0max Then
							gr.DrawLine(p, CInt(x0), CInt(Ergebnis), CInt(xNULL), CInt(Ergebnis2))
						End If

					End If
				End If
				Fehler = 0
				' Cleared so the next point's error check starts fresh.
				Err.Number = 0
			Next x
			If p IsNot Nothing Then p.Dispose()
			If gr IsNot Nothing Then gr.Dispose()

		End If

		lblWarten.Visible = False

		Exit Sub

ERROR1:
		If Err.Number = 91 Then
			MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & CStr(Err.Number))
			lblWarten.Visible = False
			Exit Sub
		ElseIf Fehler = 1 Then
			MsgBox("Fehler in der 5. Funktion" & vbCrLf & CStr(Err.Number) & vbCrLf & Err.Description, MsgBoxStyle.Critical)
			Fehler = 0
			Err.Number = 0
			lblWarten.Visible = False

		End If
	End Sub

End Class
