' Manages the coordinate window of the parameter form: four bound fields, two grid-spacing fields,
' a reset button and a click readout on the lblBG drawing surface. Key presses on these fields are
' filtered through InputZahlenUndKomma. Value changes trigger a redraw by calling
' btHilfslinien_Click twice. The shared flags bolRefresh, bolReset and bolZoom guard these redraws
' so that programmatic edits do not start nested ones. XYEin maps the bounds and spacing onto
' pixels around modMain.X0 and modMain.Y0 and draws grid lines, while XYAus removes them by
' repainting. Reset restores a -10..10 window and then replots every function whose x and y fields
' are filled, through btAlleZ_Click.
Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws grid lines directly onto lblBG, one line per grid step on each side of the pixel
    ''' origin (modMain.X0, modMain.Y0). The pen uses lblFHA's background colour. Drawings made
    ''' through CreateGraphics are not kept, so a later repaint of lblBG erases them.
    ''' </summary>
    Private Sub XYEin()
        Dim GRAP As Graphics
        Dim i As Long
        Dim fPen As Pen
        Dim Xinkr As Double
        Dim Yinkr As Double

        GRAP = lblBG.CreateGraphics()
        fPen = New Pen(Color.Black)
        fPen.Width = 1
        fPen.Color = lblFHA.BackColor

        ' A conversion error in the parsing or pixel arithmetic below jumps to ende, which only
        ' releases the drawing objects, so a bad entry leaves no grid.
        On Error GoTo ende
        ' A caption offering to switch the grid on means it is currently off, so nothing is drawn.
        If btHilfslinien.Text = "Hilfslinien EIN" Then Exit Sub
        ' Empty bounds, or a lone minus, cannot be converted to numbers yet, so drawing waits
        ' until all four bounds are complete.
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
        If txtIX1.Text = "-" Or txtIX2.Text = "-" Or txtIY1.Text = "-" Or txtIY2.Text = "-" Then Exit Sub
        If txtXA.Text = "" Then Exit Sub
        If txtYA.Text = "" Then Exit Sub
        ' A zero spacing would put every line on the origin, so it is rejected before the pixel
        ' step is computed.
        If txtXA.Text = "0" Or txtYA.Text = "0" Then Exit Sub
        Dim x0, x1 As Double
        Dim y0, y1 As Double
        ' Implicit String-to-Double conversion, which follows the current culture and so matches
        ' the comma decimal separator the input handlers produce.
        x0 = txtIX1.Text
        x1 = txtIX2.Text
        y0 = txtIY1.Text
        y1 = txtIY2.Text
        ' Spacing is either a plain number or one of six symbolic multiples of PI, so
        ' trigonometric plots can get lines at steps such as PI/2.
        Select Case (txtXA.Text)
            Case "Pi"
                Xinkr = PI
            Case "Pi/2"
                Xinkr = PI / 2
            Case "Pi/3"
                Xinkr = PI / 3
            Case "Pi/4"
                Xinkr = PI / 4
            Case "Pi/6"
                Xinkr = PI / 6
            Case "2Pi"
                Xinkr = 2 * PI
            Case Else
                Xinkr = txtXA.Text
        End Select
        Select Case txtYA.Text
            Case "Pi"
                Yinkr = PI
            Case "Pi/2"
                Yinkr = PI / 2
            Case "Pi/3"
                Yinkr = PI / 3
            Case "Pi/4"
                Yinkr = PI / 4
            Case "Pi/6"
                Yinkr = PI / 6
            Case "2Pi"
                Yinkr = 2 * PI
            Case Else
                Yinkr = txtYA.Text
        End Select

        Dim InkrX, InkrY As Double
        Dim Su1, Su2 As Long
        Dim Sv1, Sv2 As Long
        ' Converts the spacing from world units to pixels, treating the drawing area as X0max
        ' pixels on both axes. For example, bounds -10..10, spacing 1 and an X0max of 400 give 400
        ' / 20 * 1 = 20 pixels between lines.
        InkrX = X0max / (x1 - x0) * Xinkr
        InkrY = X0max / (y1 - y0) * Yinkr

        ' Walks left from the origin. Lines past the right edge are skipped but the walk
        ' continues, so an origin lying right of the area still reaches the visible lines. The
        ' walk stops at the left edge, and the 99999 cap bounds it.
        For i = 1 To 99999 Step 1
            Su1 = (modMain.X0 - i * InkrX)
            If Su1 > 0 Then
                If Su1 < X0max Then
                    GRAP.DrawLine(fPen, Su1, 0, Su1, X0max)
                End If
            Else
                Exit For
            End If
        Next i
        ' Mirror image of the walk above: positions at or left of 0 are passed over until the area
        ' is entered, and the walk ends at the right edge.
        For i = 1 To 99999 Step 1
            Su2 = (modMain.X0 + i * InkrX)
            If Su2 > 0 Then
                If Su2 >= X0max Then
                    Exit For
                Else
                    GRAP.DrawLine(fPen, Su2, 0, Su2, X0max)
                End If
            End If
        Next i

        ' Same two walks for horizontal lines around modMain.Y0, using InkrY.
        For i = 1 To 99999 Step 1
            Sv1 = (modMain.Y0 - i * InkrY)
            If Sv1 > 0 Then
                If Sv1 < X0max Then
                    GRAP.DrawLine(fPen, 0, Sv1, X0max, Sv1)
                End If
            Else
                Exit For
            End If
        Next i
        For i = 1 To 99999 Step 1
            Sv2 = (modMain.Y0 + i * InkrY)
            If Sv2 > 0 Then
                If Sv2 >= X0max Then
                    Exit For
                Else
                    GRAP.DrawLine(fPen, 0, Sv2, X0max, Sv2)
                End If
            End If
        Next i
' Reached both after normal completion and on error.
ende:
        GRAP.Dispose()
        fPen.Dispose()
    End Sub
    ''' <summary>
    ''' Refresh repaints the form and wipes the unkept grid lines. DoEvents lets the pending paint
    ''' run before Gitterkreuz is called.
    ''' </summary>
    Private Sub XYAus()
        Refresh()
        Application.DoEvents()
        Gitterkreuz()
    End Sub
    ''' <summary>
    ''' While bolRefresh is set, the paired btHilfslinien_Click calls are running and may change
    ''' this selection themselves, so re-entry is suppressed. Nothing happens while bolZoom is 1.
    ''' </summary>
    Private Sub txtIX1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIX1.SelectedIndexChanged
        If bolRefresh Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub
    Private Sub txtIX2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIX2.SelectedIndexChanged
        If bolRefresh Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    Private Sub txtIY1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIY1.SelectedIndexChanged
        If bolRefresh Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub
    Private Sub txtIY2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIY2.SelectedIndexChanged
        If bolRefresh Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' Spacing must be positive, so a minus key is swallowed as a null character. Backspace (code
    ''' 8) passes untouched, and every other key is replaced by the code InputZahlenUndKomma returns
    ''' for it, given the current text.
    ''' </summary>
    Private Sub txtXA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtXA.KeyPress
        Dim z As Integer
        If e.KeyChar = "-" Then
            e.KeyChar = vbNullChar
            Exit Sub
        End If
        z = Asc(e.KeyChar)
        If z = 8 Then Exit Sub
        z = InputZahlenUndKomma(z, txtXA.Text)
        e.KeyChar = Chr(z)
    End Sub
    Private Sub txtYA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYA.KeyPress
        Dim z As Integer
        If e.KeyChar = "-" Then
            e.KeyChar = vbNullChar
            Exit Sub
        End If
        z = Asc(e.KeyChar)
        If z = 8 Then Exit Sub
        z = InputZahlenUndKomma(z, txtYA.Text)
        e.KeyChar = Chr(z)
    End Sub
    Private Sub txtXA_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXA.SelectedIndexChanged
        If bolRefresh Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    Private Sub txtYA_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYA.SelectedIndexChanged
        If bolRefresh Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' Bounds may be negative, so unlike the spacing fields, minus is not blocked here.
    ''' </summary>
    Private Sub txtIX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIX1.KeyPress
        Dim z As Integer
        z = Asc(e.KeyChar)
        If z = 8 Then Exit Sub
        z = InputZahlenUndKomma(z, txtIX1.Text)
        e.KeyChar = Chr(z)
    End Sub
    Private Sub txtIX1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIX1.TextChanged
        If bolRefresh Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If bolReset Then Exit Sub
        ' A lone comma or minus-comma is completed with a leading zero. Assigning Text raises
        ' TextChanged again, and that second pass does the redraw, so this pass exits.
        If txtIX1.Text = "," Then txtIX1.Text = "0," : Exit Sub
        If txtIX1.Text = "-," Then txtIX1.Text = "-0," : Exit Sub
        ' Redraws only once all four bounds are filled, since XYEin and the click readout convert
        ' every one of them.
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub
    Private Sub txtIX2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIX2.KeyPress
        Dim z As Integer
        z = Asc(e.KeyChar)
        If z = 8 Then Exit Sub
        z = InputZahlenUndKomma(z, txtIX2.Text)
        e.KeyChar = Chr(z)
    End Sub
    Private Sub txtIX2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIX2.TextChanged
        If bolRefresh Then Exit Sub
        If bolReset Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If txtIX2.Text = "," Then txtIX2.Text = "0," : Exit Sub
        If txtIX2.Text = "-," Then txtIX2.Text = "-0," : Exit Sub
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub
    Private Sub txtIY1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIY1.KeyPress
        Dim z As Integer
        z = Asc(e.KeyChar)
        If z = 8 Then Exit Sub
        z = InputZahlenUndKomma(z, txtIY1.Text)
        e.KeyChar = Chr(z)
    End Sub
    Private Sub txtIY1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIY1.TextChanged
        If bolRefresh Then Exit Sub
        If bolReset Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If txtIY1.Text = "," Then txtIY1.Text = "0," : Exit Sub
        If txtIY1.Text = "-," Then txtIY1.Text = "-0," : Exit Sub
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub
    Private Sub txtIY2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIY2.KeyPress
        Dim z As Integer
        z = Asc(e.KeyChar)
        If z = 8 Then Exit Sub
        z = InputZahlenUndKomma(z, txtIY2.Text)
        e.KeyChar = Chr(z)
    End Sub
    Private Sub txtIY2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIY2.TextChanged
        If bolReset Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If txtIY2.Text = "," Then txtIY2.Text = "0," : Exit Sub
        If txtIY2.Text = "-," Then txtIY2.Text = "-0," : Exit Sub
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' bolReset makes the bound fields' TextChanged handlers ignore these assignments, so the grid
    ''' is redrawn once below instead of after each field.
    ''' </summary>
    Private Sub btReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btReset.Click
        bolReset = True
        txtIX1.Text = "-10"
        txtIX2.Text = "10"
        txtIY1.Text = "-10"
        txtIY2.Text = "10"
        txtXA.Text = "1"
        txtYA.Text = "1"
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        ' Zoom 1 also resets the readout precision in lblBG_MouseDown to one decimal place. The
        ' flag is cleared before replotting so that later edits redraw normally.
        lblZoom.Text = "1"
        bolReset = False
        btAlleZ_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Redraws and clears the coordinate readout left over from an earlier click.
    ''' </summary>
    Private Sub btCFkt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCFkt.Click
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        lblPo.Text = ""
    End Sub
    ''' <summary>
    ''' Shows the world coordinates of a click on lblBG. Any error, such as a non-numeric bound or
    ''' zoom, jumps to ende and leaves the readout unchanged.
    ''' </summary>
    Private Sub lblBG_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblBG.MouseDown
        On Error GoTo ende
        Dim x, y As Double
        Dim tx, ty As Double
        Dim x0, x1 As Double
        Dim y0, y1 As Double
        Dim dx, dy As Double
        Dim x2, y2 As Double
        Dim p As Integer

        x = e.X
        y = e.Y
        x0 = txtIX1.Text
        x1 = txtIX2.Text
        y0 = txtIY1.Text
        y1 = txtIY2.Text
        dx = x1 - x0
        dy = y1 - y0
        x2 = x0 + (x1 - x0) / 2
        y2 = y0 + (y1 - y0) / 2

        ' Linear pixel-to-world map, with y measured down from the top bound because pixel y grows
        ' downward. With bounds -10..10 and an X0max of 400, a click at (100, 100) gives tx = 20 *
        ' 100 / 400 - 10 = -5 and ty = 10 - 5 = 5.
        tx = Math.Round(dx * x / X0max + x0, 8)
        ty = Math.Round(y1 - dy * y / X0max, 8)
        ' Decimal places grow with zoom as log10 of the zoom plus one, rounded into an Integer, so
        ' zoom 1 gives 1 digit and zoom 100 gives 3.
        p = Math.Log(lblZoom.Text) / Math.Log(10) + 1
        lblPo.Text = "Po1( " & Math.Round(tx, p) & " ; " & Math.Round(ty, p) & " )"
        Exit Sub
ende:
    End Sub
    ''' <summary>
    ''' Replots each of the four functions whose x and y fields are both filled by calling that
    ''' function's own button handler. Empty pairs are skipped.
    ''' </summary>
    Private Sub btAlleZ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btAlleZ.Click
        If txtFkt1xp.Text <> "" And txtFkt1yp.Text <> "" Then btFKT1p_Click(sender, e)
        If txtFkt2xp.Text <> "" And txtFkt2yp.Text <> "" Then btFKT2p_Click(sender, e)
        If txtFkt3xp.Text <> "" And txtFkt3yp.Text <> "" Then btFKT3p_Click(sender, e)
        If txtFkt4xp.Text <> "" And txtFkt4yp.Text <> "" Then btFKT4p_Click(sender, e)
    End Sub
End Class
