' Draws optional grid lines over the plot area lblBG and keeps the plot in step with the range
' fields (txtIX1/txtIX2, txtIY1/txtIY2) and the spacing fields (txtXA/txtYA). Keystrokes in these
' fields are filtered on entry. When a value changes, the display is rebuilt by calling
' btHilfslinien_Click twice in a row. The shared flags bolRefresh, bolReset and bolZoom block the
' change handlers while code itself rewrites the fields, so one batch of edits leads to one redraw
' instead of a cascade. Mouse clicks on the plot map pixels back to values: a left click shows the
' point, and a right click zooms in around it by rewriting range and spacing.
Partial Public Class frmIntegral
    Inherits System.Windows.Forms.Form

    Private Sub XYEin()
        'Hilfslinien einblenden
        Dim objGrafik As System.Drawing.Graphics = lblBG.CreateGraphics()
        Dim XDa As Double, XDe As Double, YDa As Double, YDe As Double
        Dim pen As New System.Drawing.Pen(Color.Black)
        pen.Width = 1
        pen.Color = lblFHA.BackColor
        ' A failed conversion below, such as non-numeric text in a field, jumps to the cleanup at
        ' Fehler_Zeichnen without drawing anything further.
        On Error GoTo Fehler_Zeichnen
        'Hilfslinien checken
        If btHilfslinien.Text = "Hilfslinien EIN" Then Exit Sub
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
        ' A lone minus sign is an unfinished entry that would fail conversion, so drawing waits
        ' for more input.
        If txtIX1.Text = "-" Or txtIX2.Text = "-" Or txtIY1.Text = "-" Or txtIY2.Text = "-" Then Exit Sub
        If txtXA.Text = "" Then Exit Sub
        If txtYA.Text = "" Then Exit Sub
        ' A zero spacing would give a pixel step of 0, and the loops below would then never reach
        ' an edge.
        If txtXA.Text = "0" Or txtYA.Text = "0" Then Exit Sub
        ' The implicit String-to-Double conversion follows the current culture's number format.
        XDa = txtIX1.Text
        XDe = txtIX2.Text
        YDa = txtIY1.Text
        YDe = txtIY2.Text
        ' The range must be strictly increasing, otherwise the pixel scale below would be negative
        ' or divide by zero.
        If XDa >= XDe Then
            MsgBox("Der linke Wert des Def.-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If YDa >= YDe Then
            MsgBox("Der linke Wert des Werte-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        'Einblendungen
        Dim XA As Double, YA As Double, XAA As Double, YEE As Double
        Dim Zählung As Long, gx As Long, gy As Long
        ' Spacing is either a number or one of the listed multiples of π, chosen by its exact
        ' text.
        Select Case txtXA.Text
            Case "Pi" : XA = PI
            Case "Pi/2" : XA = PI / 2
            Case "Pi/3" : XA = PI / 3
            Case "Pi/4" : XA = PI / 4
            Case "Pi/6" : XA = PI / 6
            Case "2Pi" : XA = 2 * PI
            Case Else : XA = txtXA.Text
        End Select
        Select Case txtYA.Text
            Case "Pi" : YA = PI
            Case "Pi/2" : YA = PI / 2
            Case "Pi/3" : YA = PI / 3
            Case "Pi/4" : YA = PI / 4
            Case "Pi/6" : YA = PI / 6
            Case "2Pi" : YA = 2 * PI
            Case Else : YA = txtYA.Text
        End Select
        'Einteilung Label auf X-Achse (0    und 1,  0,25 etc)
        XAA = X0max / (XDe - XDa) * XA
        ' YEE, like XAA above, is the grid step in pixels: X0max divided by the value span, times
        ' the spacing. With a span of 20, a spacing of 1 and an X0max of 400, a line falls every
        ' 20 pixels. The vertical step also uses X0max, so the plot area is treated as square.
        YEE = X0max / (YDe - YDa) * YA
        ' A zero written another way, such as "0,0", is caught here.
        If XAA <= 0 Or YEE <= 0 Then GoTo Fehler_Zeichnen
        'NUR X-Achse
        'Hilfslinien nach 0
        Zählung = 1
        ' Walks left from the origin column X0, and because gx is a Long each position is rounded
        ' to whole pixels. Positions at or past the right edge are skipped rather than ending the
        ' loop, because the origin can lie right of the area and later steps move back into it.
        Do
            gx = X0 - Zählung * XAA
            If gx <= 0 Then Exit Do
            If gx >= X0max Then Else objGrafik.DrawLine(pen, gx, 0, gx, X0max)
            Zählung = Zählung + 1
        Loop
        'Hilfslinien nach 0
        Zählung = 1
        Do
            gx = X0 + Zählung * XAA
            ' Walking right, positions left of the area are skipped until the steps reach it, and
            ' the loop ends at the right edge.
            If gx <= 0 Then Else If gx >= X0max Then Exit Do Else objGrafik.DrawLine(pen, gx, 0, gx, X0max)
            Zählung = Zählung + 1
        Loop
        'NUR Y-Achse
        'Hilfslinien nach 0
        Zählung = 1
        ' Same scheme vertically, starting from the origin row Y0, with X0max as the bottom limit.
        Do
            gy = Y0 - Zählung * YEE
            If gy <= 0 Then Exit Do
            If gy >= X0max Then Else objGrafik.DrawLine(pen, 0, gy, X0max, gy)
            Zählung = Zählung + 1
        Loop
        'Hilfslinien nach 0
        Zählung = 1
        Do
            gy = Y0 + Zählung * YEE
            If gy <= 0 Then Else If gy >= X0max Then Exit Do Else objGrafik.DrawLine(pen, 0, gy, X0max, gy)
            Zählung = Zählung + 1
        Loop
' Reached after drawing finishes and after any error, so the graphics object and pen are released
' on both paths.
Fehler_Zeichnen:
        objGrafik.Dispose()
        pen.Dispose()

    End Sub
    ''' <summary>
    ''' Removes the grid lines by repainting the form, which erases whatever was drawn through
    ''' CreateGraphics, and then calls Gitterkreuz.
    ''' </summary>
    Private Sub XYAus()
        'Hilfslinien ausblenden
        Call Me.Refresh()
        ' Lets the pending repaint run before Gitterkreuz draws, so the new drawing is not erased
        ' straight away.
        Application.DoEvents()
        Call Gitterkreuz()
    End Sub

    ''' <summary>
    ''' bolRefresh prevents re-entry, since the redraw may change fields whose handlers would land
    ''' here again. bolZoom blocks this handler while a right-click zoom rewrites the fields.
    ''' </summary>
    Private Sub txtIX1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIX1.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        Call btHilfslinien_Click(sender, e)
        Call btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' Same guarded redraw as txtIX1_SelectedIndexChanged.
    ''' </summary>
    Private Sub txtIX2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIX2.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        Call btHilfslinien_Click(sender, e)
        Call btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' Same guarded redraw as txtIX1_SelectedIndexChanged.
    ''' </summary>
    Private Sub txtIY1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIY1.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        Call btHilfslinien_Click(sender, e)
        Call btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' Same guarded redraw as txtIX1_SelectedIndexChanged.
    ''' </summary>
    Private Sub txtIY2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIY2.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        Call btHilfslinien_Click(sender, e)
        Call btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    Private Sub txtXA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtXA.KeyPress
        Dim intWert As Integer

        ' Spacing must be positive, so a minus is replaced by character code 0.
        If e.KeyChar = "-" Then
            e.KeyChar = Chr(0)
        Else
            intWert = Asc(e.KeyChar)
            ' Backspace (code 8) passes through unchanged so that entries can be corrected. Every
            ' other key is replaced by the code InputZahlenUndKomma returns for it, given the
            ' current text.
            If intWert = 8 Then Exit Sub
            intWert = InputZahlenUndKomma(intWert, txtXA.Text)
            e.KeyChar = Chr(intWert)

        End If
    End Sub
    Private Sub txtYA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYA.KeyPress
        Dim intWert As Integer

        If e.KeyChar = "-" Then
            e.KeyChar = Chr(0)
        Else
            intWert = Asc(e.KeyChar)
            If intWert = 8 Then Exit Sub
            intWert = InputZahlenUndKomma(intWert, txtYA.Text)
            e.KeyChar = Chr(intWert)
        End If
    End Sub

    Private Sub txtXA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXA.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        Call btHilfslinien_Click(sender, e)
        Call btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' Same guarded redraw as txtIX1_SelectedIndexChanged.
    ''' </summary>
    Private Sub txtYA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYA.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        Call btHilfslinien_Click(sender, e)
        Call btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    Private Sub txtIX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIX1.KeyPress
        Dim intWert As Integer
        ' Range fields accept a minus, so every key except backspace goes straight to
        ' InputZahlenUndKomma.
        intWert = Asc(e.KeyChar)
        If intWert = 8 Then Exit Sub
        intWert = InputZahlenUndKomma(intWert, txtIX1.Text)
        e.KeyChar = Chr(intWert)
    End Sub

    Private Sub txtIX1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIX1.TextChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If bolReset = True Then Exit Sub
        ' A leading comma is completed to "0," or "-0,". That assignment raises TextChanged again,
        ' and the second pass, with the completed text, reaches the redraw branch once all four
        ' range fields are filled.
        If txtIX1.Text = "," Then
            txtIX1.Text = "0,"
        ElseIf txtIX1.Text = "-," Then
            txtIX1.Text = "-0,"
        ElseIf txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then
            Exit Sub
        Else
            Call btHilfslinien_Click(sender, e)
            Call btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If
    End Sub

    Private Sub txtIX2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIX2.KeyPress
        Dim intWert As Integer
        intWert = Asc(e.KeyChar)
        If intWert = 8 Then Exit Sub
        intWert = InputZahlenUndKomma(intWert, txtIX2.Text)
        e.KeyChar = Chr(intWert)
    End Sub

    ''' <summary>
    ''' Same completion and redraw as txtIX1_TextChanged.
    ''' </summary>
    Private Sub txtIX2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIX2.TextChanged
        If bolRefresh = True Then Exit Sub
        If bolReset = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If txtIX2.Text = "," Then
            txtIX2.Text = "0,"
        ElseIf txtIX2.Text = "-," Then
            txtIX2.Text = "-0,"
        ElseIf txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then
            Exit Sub
        Else
            Call btHilfslinien_Click(sender, e)
            Call btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If
    End Sub

    Private Sub txtIY1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIY1.KeyPress
        Dim intWert As Integer
        intWert = Asc(e.KeyChar)
        If intWert = 8 Then Exit Sub
        intWert = InputZahlenUndKomma(intWert, txtIY1.Text)
        e.KeyChar = Chr(intWert)
    End Sub

    ''' <summary>
    ''' Same completion and redraw as txtIX1_TextChanged.
    ''' </summary>
    Private Sub txtIY1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIY1.TextChanged
        If bolRefresh = True Then Exit Sub
        If bolReset = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If txtIY1.Text = "," Then
            txtIY1.Text = "0,"
        ElseIf txtIY1.Text = "-," Then
            txtIY1.Text = "-0,"
        ElseIf txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then
            Exit Sub
        Else
            Call btHilfslinien_Click(sender, e)
            Call btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If
    End Sub

    Private Sub txtIY2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIY2.KeyPress
        Dim intWert As Integer
        intWert = Asc(e.KeyChar)
        If intWert = 8 Then Exit Sub
        intWert = InputZahlenUndKomma(intWert, txtIY2.Text)
        e.KeyChar = Chr(intWert)
    End Sub

    ''' <summary>
    ''' Same completion and redraw as txtIX1_TextChanged.
    ''' </summary>
    Private Sub txtIY2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIY2.TextChanged
        If bolReset = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If txtIY2.Text = "," Then
            txtIY2.Text = "0,"
        ElseIf txtIY2.Text = "-," Then
            txtIY2.Text = "-0,"
        ElseIf txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then
            Exit Sub
        Else
            Call btHilfslinien_Click(sender, e)
            Call btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If
    End Sub

    Private Sub btReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btReset.Click
        ' bolReset stops the range TextChanged handlers from redrawing after each assignment, so
        ' the defaults (range −10 to 10, spacing 1) are drawn once by the two calls below.
        bolReset = True

        txtIX1.Text = "-10"
        txtIX2.Text = "10"
        txtIY1.Text = "-10"
        txtIY2.Text = "10"
        txtXA.Text = "1"
        txtYA.Text = "1"
        Call btHilfslinien_Click(sender, e)
        Call btHilfslinien_Click(sender, e)
        ' Sets the zoom back to 1; the left-click readout uses this value to choose its number of
        ' decimals.
        lblZoom.Text = "1"
        bolReset = False
    End Sub

    ''' <summary>
    ''' Rebuilds the display with the current settings and clears the last clicked coordinate.
    ''' </summary>
    Private Sub btCFkt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCFkt.Click
        'Funktion neu zeichnen (Dicken ändern)
        Call btHilfslinien_Click(sender, e)
        Call btHilfslinien_Click(sender, e)
        lblPo.Text = "" 'Koordinatenfeld löschen
    End Sub

    Private Sub lblBG_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblBG.MouseDown
        Dim XA As Double, XDa As Double, XDe As Double, YA As Double, YDa As Double, YDe As Double
        Dim DeX As Double, DeY As Double
        Dim XAnz As Double, YAnz As Double, dx As Double, dy As Double
        Dim xx As Double, yy As Double, FF As Integer, XSpa As Double, ggx As Double, ggy As Double
        ' Any of these sends control to Funktioniert_nicht: a failed conversion, a zero or
        ' negative value in a logarithm (CInt then overflows), or a digit count out of range for
        ' Math.Round. That handler clears bolZoom so the field handlers are not left blocked.
        On Error GoTo Funktioniert_nicht

        If e.Button = MouseButtons.Left Then
            xx = e.X
            yy = e.Y
            XDa = txtIX1.Text
            XDe = txtIX2.Text
            YDa = txtIY1.Text
            YDe = txtIY2.Text
            XAnz = XDe - XDa
            YAnz = YDe - YDa
            DeX = XDa + (XDe - XDa) / 2
            DeY = YDa + (YDe - YDa) / 2
            ' Converts a pixel to a value as the fraction xx/X0max of the span plus the left
            ' bound; for example, a range of −10 to 10 with X0max 400 and xx 100 gives −5. Y is
            ' measured down from the top bound because pixel rows grow downward.
            dx = Math.Round(XAnz * xx / X0max + XDa, 8)
            dy = Math.Round(YDe - YAnz * yy / X0max, 8)
            ' Decimals grow with zoom: log10(zoom)+1 gives 1 at zoom 1 and 3 at zoom 100.
            FF = CInt(Math.Log(lblZoom.Text) / Math.Log(10) + 1)
            lblPo.Text = "Po1( " & CStr(Math.Round(dx, FF)) & " ; " & CStr(Math.Round(dy, FF)) & " )"
        End If
        If e.Button = MouseButtons.Right Then
            ' Set before the fields are rewritten, so their change handlers skip redrawing until
            ' the new range is complete.
            bolZoom = 1
            xx = e.X
            yy = e.Y
            XDa = txtIX1.Text
            XDe = txtIX2.Text
            YDa = txtIY1.Text
            YDe = txtIY2.Text
            XAnz = XDe - XDa
            YAnz = YDe - YDa
            DeX = XDa + (XDe - XDa) / 2
            DeY = YDa + (YDe - YDa) / 2
            dx = XAnz * xx / X0max + XDa
            dy = YDe - YAnz * yy / X0max
            XA = txtXA.Text
            YA = txtYA.Text
            ' Decimals come from the spacing: 1 − log10(XA) gives 1 for 1, 2 for 0.1 and 0 for 10.
            ' Larger spacings give a negative count, which is clamped to 0.
            FF = CInt(1.0 - Math.Log(XA) / Math.Log(10.0))
            If FF < 0 Then FF = 0
            lblPo.Text = "Po1( " & CStr(Math.Round(dx, FF)) & " ; " & CStr(Math.Round(dy, FF)) & " )"

            ' Stops further zooming; bolZoom is reset here because this exit skips the handler.
            If XA < 0.00001 Or YA < 0.00001 Then
                MsgBox("Vorgang abgebrochen!" & Chr(13) & Chr(10) & "Eine weitere Vergrößerung macht keinen Sinn.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                bolZoom = 0
                Exit Sub
            End If
            ' FF is never negative at this point, so both branches round to FF places, using
            ' Math.Round's default round-half-to-even.
            If FF <> 0 Then
                ggx = Math.Round(dx, FF)
                ggy = Math.Round(dy, FF)
            Else
                ggx = Math.Round(dx, 0)
                ggy = Math.Round(dy, 0)
            End If
            XSpa = XA / 10
            ' Both branches give the range ggx − XA to ggx + XA and divide the spacing by ten. For
            ' example, spacing 1 and a click at 3.27 round to 3.3, giving the range 2.3 to 4.3
            ' with spacing 0.1.
            If ggx > dx Then
                XDe = ggx + XA
                XDa = XDe - 2 * XA
                txtXA.Text = CStr(XA / 10)
                txtIX1.Text = CStr(XDa)
                txtIX2.Text = CStr(XDe)
            Else
                XDa = ggx - XA
                XDe = XDa + 2 * XA
                txtXA.Text = CStr(XA / 10)
                txtIX1.Text = CStr(XDa)
                txtIX2.Text = CStr(XDe)
            End If

            ' Y is recentred the same way around ggy, using spacing YA.
            If ggy > dy Then
                YDe = ggy + YA
                YDa = YDe - 2 * YA
                txtYA.Text = CStr(YA / 10)
                txtIY1.Text = CStr(YDa)
                txtIY2.Text = CStr(YDe)
            Else
                YDa = ggy - YA
                YDe = YDa + 2 * YA
                txtYA.Text = CStr(YA / 10)
                txtIY1.Text = CStr(YDa)
                txtIY2.Text = CStr(YDe)
            End If

            ' Cleared before the redraw so that handlers reached from it are no longer blocked.
            bolZoom = 0
            Call btHilfslinien_Click(sender, e)
            Call btHilfslinien_Click(sender, e)
            Call btF1_Click(sender, e)
            ' The zoom is shown as the reciprocal of the new spacing, so 0.1 gives 10; later
            ' left-click readouts take their decimals from this value.
            lblZoom.Text = Format(1 / CDbl(txtXA.Text), "#,##0")

        End If
        Exit Sub
Funktioniert_nicht:
        bolZoom = 0
    End Sub

End Class
