' Draws a coordinate cross and optional grid lines straight onto the surface of lblBG through
' CreateGraphics, driven by the range boxes txtIX1/txtIX2/txtIY1/txtIY2 and the spacing boxes
' txtXA/txtYA. Gitterkreuz turns the ranges into the pixel positions X0 and Y0 of the axes and
' draws them; XYEin then steps out from X0 and Y0 in pixel intervals to draw grid lines, and XYAus
' clears everything and redraws only the cross. btHilfslinien_Click uses its own caption as the
' on/off state, and most handlers call it twice in a row to redraw without changing that state.
' The shared fields X0, Y0, X0max and Y0max, and the flags bolRefresh, bolZoom and bolReset, link
' these steps together.
Option Explicit On

Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

#Region "Form Load"

    ''' <summary>
    ''' Draws once right away, then enables Timer1 so Timer1_Tick draws once more on its first tick,
    ''' after Load has returned.
    ''' </summary>
    Private Sub frmKurvendiskussion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles MyBase.Load
        Timer1_Tick(sender, e)
        Timer1.Enabled = True
    End Sub

#End Region

#Region "Resize"

    Private Sub frmKurvendiskussion_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles Me.Resize
        ' Keeps the plot area square with its side taken from the form height, e.g. Height 555
        ' gives X0max = Y0max = 500 and a 500×500 lblBG.
        Y0max = Me.Height - 55
        X0max = Y0max

        lblBG.Height = Y0max
        lblBG.Width = Y0max

        ' Derived from the plot width, e.g. X0max 500 gives 1.6129*500 = 806.45, which CInt makes
        ' 806.
        txtIntervall.Text = CInt(1.6129 * X0max).ToString()

        Gitterkreuz()

        ' Two toggles leave the caption as it was but redraw in that state. From "Hilfslinien
        ' AUS", the first call clears and the second redraws the cross and grid. From "Hilfslinien
        ' EIN", the first draws the grid and the second clears it again and leaves only the cross.
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        btF1_Click(sender, e)
    End Sub

#End Region

#Region "Handles Timer"

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Timer1.Tick
        Gitterkreuz()

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        ' Turning the timer off here makes the tick a one-shot.
        Timer1.Enabled = False
    End Sub

#End Region

#Region "Handles Colordialogs"

#Region "Handles Colordialogs (Hintergrund)"

    Private Sub btColBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles cbBackC.Click
        ' The dialog opens on the current colour. ShowDialog's result is not checked, but on
        ' Cancel Color keeps this preset value, so nothing changes.
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color

        ' Refresh in the double toggle repaints lblBG with its new BackColor, and then the lines
        ' are drawn on top again.
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub

    Private Sub lblColBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles lblHGF.Click
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub


#End Region


#Region "Handels ColorDialogs (Gitterkreuz & Achsenhilfslinien)"

    Private Sub cbAHC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles cbAHC.Click
        ' lblFHA's BackColor is the pen colour for both the cross and the grid lines, so the
        ' double toggle redraws them in the new colour.
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        lblFHA.BackColor = ColorDialog.Color

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub

    Private Sub lblFHA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles lblFHA.Click
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        lblFHA.BackColor = ColorDialog.Color

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub

#End Region

#Region "Handels ColorDialogs (Funktionen)"

    Private Sub lblCF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles lblF1.Click
        ' Only stores the colour on the label; no redraw is started here.
        ColorDialog.Color = lblF1.BackColor
        ColorDialog.ShowDialog()
        lblF1.BackColor = ColorDialog.Color
    End Sub


    Private Sub lblCF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles lblF2.Click
        ColorDialog.Color = lblF2.BackColor
        ColorDialog.ShowDialog()
        lblF2.BackColor = ColorDialog.Color
    End Sub

    Private Sub lblCF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles lblF3.Click
        ColorDialog.Color = lblF3.BackColor
        ColorDialog.ShowDialog()
        lblF3.BackColor = ColorDialog.Color
    End Sub

    Private Sub lblCF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles lblF4.Click
        ColorDialog.Color = lblF4.BackColor
        ColorDialog.ShowDialog()
        lblF4.BackColor = ColorDialog.Color
    End Sub

    Private Sub lblCF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles lblF5.Click
        ColorDialog.Color = lblF5.BackColor
        ColorDialog.ShowDialog()
        lblF5.BackColor = ColorDialog.Color
    End Sub

#End Region

#End Region

#Region "Achsehilfslinien"

    ''' <summary>
    ''' The caption is the state. Any caption other than these two texts makes the click do nothing.
    ''' </summary>
    Private Sub btHilfslinien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHilfslinien.Click

        ' Any error in the drawing jumps to the end and is swallowed.
        On Error GoTo L0

        If btHilfslinien.Text = "Hilfslinien EIN" Then
            btHilfslinien.Text = "Hilfslinien AUS"

            ' The caption is switched to AUS before XYEin runs, because XYEin exits while the
            ' caption still reads EIN.
            Gitterkreuz()

            XYEin()

        ElseIf btHilfslinien.Text = "Hilfslinien AUS" Then
            btHilfslinien.Text = "Hilfslinien EIN"

            XYAus()
        End If

L0:
    End Sub

#End Region

#Region "Gitterkreuz"

    ''' <summary>
    ''' Erases earlier drawings, computes the axis pixel positions X0 and Y0 from the ranges, and
    ''' draws each axis only if it falls inside the plot area; XYEin later reads X0 and Y0.
    ''' </summary>
    Private Sub Gitterkreuz()

        '--- +-----------------+
        '    +++ Names & Pen +++
        '    +-----------------+
        Dim gfxbg As Graphics
        gfxbg = lblBG.CreateGraphics

        Dim XI1 As Double
        Dim XI2 As Double
        Dim YI1 As Double
        Dim YI2 As Double

        Dim HLColor As Pen
        HLColor = New Pen(Color.Black)

        On Error GoTo L0

        '--- +---+
        '    +++ Löschen des Gitters +++
        '    +---+
        Refresh()
        ' Lines drawn through CreateGraphics are not kept, so Refresh repaints the form and its
        ' children over them. DoEvents lets pending messages run before the new lines go on.
        Application.DoEvents()

        '--- +--------------------+
        '    +++ Def- Wertebreich +++
        '    +--------------------+
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then
            Exit Sub
        Else
            ' A non-numeric entry makes CDbl fail, and On Error sends control to L0, so nothing is
            ' drawn.
            XI1 = CDbl(txtIX1.Text)
            XI2 = CDbl(txtIX2.Text)
            YI1 = CDbl(txtIY1.Text)
            YI2 = CDbl(txtIY2.Text)
        End If

        '--- > +--------------+
        '    +++ Hintergrund +++
        '    +--------------+
        HLColor.Width = 2
        HLColor.Color = lblFHA.BackColor

        '--- > +-----------------------------+
        '    +++ Üerprüfung des Y0 Wertes +++
        '    +-----------------------------+
        Y0 = YI2 * Y0max / (YI2 - YI1)

        ' Y is the upper bound at the top, e.g. YI1 = -5, YI2 = 5, Y0max = 500 gives Y0 = 5*500/10
        ' = 250. If YI1 equals YI2, the result is Infinity or NaN, the test fails and no line is
        ' drawn.
        If Y0 > 0 And Y0 < Y0max Then
            gfxbg.DrawLine(HLColor, 0, CSng(Y0), CSng(Y0max), CSng(Y0))
        End If

        '--- > +-----------------------------+
        '    +++ Üerprüfung des X0 Wertes +++
        '    +-----------------------------+
        X0 = (-1 * XI1 * X0max) / (XI2 - XI1)

        ' e.g. XI1 = -2, XI2 = 8, X0max = 500 gives X0 = 2*500/10 = 100. When 0 lies outside the
        ' range, X0 falls outside 0..X0max and the Y axis is skipped.
        If X0 > 0 And X0 < X0max Then
            gfxbg.DrawLine(HLColor, CSng(X0), 0, CSng(X0), CSng(X0max))
        End If

L0:
        ' Reached both at the normal end and through On Error.
        gfxbg.Dispose()
        HLColor.Dispose()
    End Sub

#End Region

#Region "Zahlen auf den Achsen / Achseneinteilung"

#Region "Einschalten"

    ''' <summary>
    ''' Draws grid lines at multiples of the spacings XA and YA, measured out from the axis pixels
    ''' X0 and Y0 that Gitterkreuz left behind, so Gitterkreuz must run first.
    ''' </summary>
    Private Sub XYEin()

        On Error GoTo L0

        Dim gfxbg As Graphics
        gfxbg = lblBG.CreateGraphics

        Dim XA As Double
        Dim XO As Long
        Dim XMAC As Double

        Dim YA As Double
        Dim YO As Long
        Dim YMAC As Double

        Dim XI1 As Double
        Dim XI2 As Double
        Dim YI1 As Double
        Dim YI2 As Double

        Dim HLColor As Pen
        HLColor = New Pen(Color.Black)
        HLColor.Width = 1
        HLColor.Color = lblFHA.BackColor

        Dim anzahl As Long

        On Error GoTo L0

        '--- > +----------------------+
        '    +++ Einschalten der Achsen +++
        '    +----------------------+
        If btHilfslinien.Text = "Hilfslinien EIN" Then Exit Sub

        '--- > +---+
        '    +++ Def. - Wertebereich +++
        '    +---+
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub

        ' A lone minus while typing can't be converted yet.
        If txtIX1.Text = "-" Or txtIX2.Text = "-" Or txtIY1.Text = "-" Or txtIY2.Text = "-" Then Exit Sub

        '    +++ Achsenabstand eingeben +++
        If txtXA.Text = "" Then Exit Sub
        If txtYA.Text = "" Then Exit Sub

        ' A zero spacing would give a zero pixel step and the loops below would never move.
        If txtXA.Text = "0" Or txtYA.Text = "0" Then Exit Sub

        XI1 = CDbl(txtIX1.Text)
        XI2 = CDbl(txtIX2.Text)
        YI1 = CDbl(txtIY1.Text)
        YI2 = CDbl(txtIY2.Text)

        ' Also makes sure the divisors in XMAC and YMAC are positive.
        If XI1 >= XI2 Then
            MsgBox("Der linke Wert des Def.-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If YI1 >= YI2 Then
            MsgBox("Der linke Wert des Werte-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        '--- > +----------+
        '    +++ Abstand X +++
        '    +----------+
        Select Case txtXA.Text
            ' A few named multiples of PI are accepted as spacings; any other text must convert
            ' with CDbl.
            Case "Pi"
                XA = PI
            Case "Pi/2"
                XA = PI / 2
            Case "Pi/3"
                XA = PI / 3
            Case "Pi/4"
                XA = PI / 4
            Case "Pi/6"
                XA = PI / 6
            Case "2Pi"
                XA = 2 * PI
            Case Else
                XA = CDbl(txtXA.Text)
        End Select

        '--- > +----------+
        '    +++ Abstand Y +++
        '    +----------+
        Select Case txtYA.Text
            Case "Pi"
                YA = PI
            Case "Pi/2"
                YA = PI / 2
            Case "Pi/3"
                YA = PI / 3
            Case "Pi/4"
                YA = PI / 4
            Case "Pi/6"
                YA = PI / 6
            Case "2Pi"
                YA = 2 * PI
            Case Else
                YA = CDbl(txtYA.Text)
        End Select

        ' Pixels per grid step, e.g. X0max 500 over range -2..8 with XA = 1 gives 500/10*1 = 50.
        XMAC = (X0max / (XI2 - XI1)) * XA
        YMAC = (Y0max / (YI2 - YI1)) * YA
        ' A zero written another way, such as "0,0", is caught here.
        If XMAC <= 0 Or YMAC <= 0 Then GoTo L0

        '--- > +------------------+
        '    +++ Links von X0 auf X +++
        '    +------------------+
        anzahl = 1
        Do
            ' XO is a Long, so positions are rounded to whole pixels. The loop stops at the first
            ' position at or left of 0. Positions past the right edge are skipped but counting
            ' goes on, which handles X0 lying right of the area.
            XO = X0 - (anzahl * XMAC)
            If XO > 0 Then
                If XO < X0max Then
                    gfxbg.DrawLine(HLColor, CSng(XO), 0, CSng(XO), CSng(X0max))
                Else
                End If
            Else
                Exit Do
            End If
            anzahl = anzahl + 1
        Loop

        '--- > +-------------------+
        '    +++ Rechts von X0 auf X +++
        '    +-------------------+
        anzahl = 1
        Do
            XO = X0 + (anzahl * XMAC)
            ' When X0 lies left of the area, positions still at or below 0 are skipped while
            ' counting continues. The loop ends at the right edge.
            If XO <= 0 Then
            ElseIf XO >= X0max Then
                Exit Do
            Else
                gfxbg.DrawLine(HLColor, CSng(XO), 0, CSng(XO), CSng(X0max))
            End If
            anzahl = anzahl + 1
        Loop

        '--- > +---------------------+
        '    +++ Abwärts von Y0 auf Y +++
        '    +---------------------+
        anzahl = 1
        Do
            ' Screen y grows downward, so subtracting steps moves toward the top of lblBG. The
            ' loop ends at the top edge.
            YO = Y0 - (anzahl * YMAC)
            If YO > 0 Then
                If YO < Y0max Then
                    gfxbg.DrawLine(HLColor, 0, CSng(YO), CSng(Y0max), CSng(YO))
                End If
            Else
                Exit Do
            End If
            anzahl = anzahl + 1
        Loop

        '--- > +---------------------+
        '    +++ Aufwärts von Y0 auf Y +++
        '    +---------------------+
        anzahl = 1
        Do
            ' Adding steps moves toward the bottom edge, where the loop ends.
            YO = Y0 + (anzahl * YMAC)
            If YO <= 0 Then
            ElseIf YO >= Y0max Then
                Exit Do
            Else
                gfxbg.DrawLine(HLColor, 0, CSng(YO), CSng(Y0max), CSng(YO))
            End If
            anzahl = anzahl + 1
        Loop

L0:
        gfxbg.Dispose()
        HLColor.Dispose()
    End Sub

#End Region

#Region "Ausschalten"

    ''' <summary>
    ''' Turns the grid off by repainting over all drawn lines and then redrawing only the cross.
    ''' </summary>
    Private Sub XYAus()

        '--- > +--------------+
        '    +++ Löschen des Gitters +++
        '    +--------------+
        Refresh()
        Application.DoEvents()

        '--- > +-----+
        '    +++ Neuzeichnen +++
        '    +-----+
        Gitterkreuz()

    End Sub

#End Region

#End Region

#Region "TextChanged StrokeMode"

#Region "SelectedInedxChanged"

    '--- +------------------------+
    '    +++ txtIX1, txtIX2, txtIY1, txtIY2 +++
    '    +------------------------+

    Private Sub txtIX1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles txtIX1.SelectedIndexChanged
        ' bolRefresh blocks re-entry while a redraw started here is running, and bolZoom = 1
        ' suppresses redraws during zooming.
        If bolRefresh = True Then Exit Sub
        '--- >> +-----------------+
        '        +++ Zoommode ??? +++
        '        +-----------------+
        If bolZoom = 1 Then Exit Sub

        ' Held True for the whole redraw, so text changes it causes don't start another redraw.
        bolRefresh = True

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub

    Private Sub txtIX2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles txtIX2.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        '--- >> +-----------------+
        '        +++ Zoommode ??? +++
        '        +-----------------+
        If bolZoom = 1 Then Exit Sub

        bolRefresh = True

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub

    Private Sub txtIY1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles txtIY1.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        '--- >> +-----------------+
        '        +++ Zoommode ??? +++
        '        +-----------------+
        If bolZoom = 1 Then Exit Sub

        bolRefresh = True

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub

    Private Sub txtIY2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles txtIY2.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        '--- >> +-----------------+
        '        +++ Zoommode ??? +++
        '        +-----------------+
        If bolZoom = 1 Then Exit Sub

        bolRefresh = True

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub

    '--- +-----------------------+
    '    +++ txtXA, txtYA, txtXM, txtYM +++
    '    +-----------------------+

    Private Sub txtXA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtXA.KeyPress
        ' A minus is replaced by Chr(0) and not inserted, so spacings can't be negative.
        If CStr(e.KeyChar) = "-" Then e.KeyChar = Chr(0) : Exit Sub

        Dim ascnr As Integer

        ascnr = Asc(e.KeyChar)
        ' Backspace (8) passes through unfiltered.
        If ascnr = 8 Then Exit Sub

        ' InputZahlenUndKomma gets the key code and the current text, and the code it returns
        ' replaces the typed character.
        ascnr = InputZahlenUndKomma(ascnr, txtXA.Text)
        e.KeyChar = Chr(ascnr)
    End Sub

    Private Sub txtYA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYA.KeyPress

        If CStr(e.KeyChar) = "-" Then e.KeyChar = Chr(0) : Exit Sub

        Dim ascnr As Integer

        ascnr = Asc(e.KeyChar)
        If ascnr = 8 Then Exit Sub

        ascnr = InputZahlenUndKomma(ascnr, txtYA.Text)
        e.KeyChar = Chr(ascnr)
    End Sub

    Private Sub txtXA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles txtXA.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        '--- >> +-----------------+
        '        +++ Zoommode ??? +++
        '        +-----------------+
        If bolZoom = 1 Then Exit Sub

        bolRefresh = True

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub

    Private Sub txtYA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles txtYA.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        '--- >> +-----------------+
        '        +++ Zoommode ??? +++
        '        +-----------------+
        If bolZoom = 1 Then Exit Sub

        bolRefresh = True

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub


#End Region

#Region "ValueChanged txtIX1, txtIX2, txtIY1, txtIY2"

    ''' <summary>
    ''' Unlike the spacing boxes, a minus is not blocked here because range bounds may be negative;
    ''' every other key except backspace goes through the same filter.
    ''' </summary>
    Private Sub txtIX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
   Handles txtIX1.KeyPress
        Dim ascnr As Integer

        ascnr = Asc(e.KeyChar)
        If ascnr = 8 Then Exit Sub

        ascnr = InputZahlenUndKomma(ascnr, txtIX1.Text)
        e.KeyChar = Chr(ascnr)
    End Sub

    Private Sub txtIX1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles txtIX1.TextChanged

        ' A redraw is skipped during another redraw, in zoom mode, or while bolReset is set.
        If bolRefresh = True Then Exit Sub
        '--- >> +-----------------+
        '        +++ Zoommode ??? +++
        '        +-----------------+
        If bolZoom = 1 Then Exit Sub

        '--- >> +-----------------+
        '        +++ Fehlerüerprüfung +++
        '        +-----------------+
        If bolReset = True Then Exit Sub

        ' A leading comma is completed to "0," so the text stays convertible by CDbl. Setting Text
        ' raises TextChanged again.
        If txtIX1.Text = "," Then txtIX1.Text = "0," : Exit Sub
        If txtIX1.Text = "-," Then txtIX1.Text = "-0," : Exit Sub
        If txtIX1.Text = "" Or _
        txtIX2.Text = "" Or _
        txtIY1.Text = "" Or _
        txtIY2.Text = "" Then Exit Sub

        ' The ranges changed, so redraw in the current grid state.
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        ' Leaves bolRefresh False once the redraw is done.
        bolRefresh = False
    End Sub

    Private Sub txtIX2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
   Handles txtIX2.KeyPress
        Dim ascnr As Integer

        ascnr = Asc(e.KeyChar)
        If ascnr = 8 Then Exit Sub


        ascnr = InputZahlenUndKomma(ascnr, txtIX2.Text)
        e.KeyChar = Chr(ascnr)
    End Sub

    Private Sub txtIX2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles txtIX2.TextChanged

        If bolRefresh = True Then Exit Sub
        '--- >> +-----------------+
        '        +++ Fehlerüerprüfung +++
        '        +-----------------+
        If bolReset = True Then Exit Sub

        '--- >> +-----------------+
        '        +++ Zoommode ??? +++
        '        +-----------------+
        If bolZoom = 1 Then Exit Sub

        ' Same completion as for txtIX1: "," becomes "0," and "-," becomes "-0,", so CDbl can
        ' convert it.
        If txtIX2.Text = "," Then txtIX2.Text = "0," : Exit Sub
        If txtIX2.Text = "-," Then txtIX2.Text = "-0," : Exit Sub
        ' A redraw needs text in all four range boxes.
        If txtIX1.Text = "" Or _
        txtIX2.Text = "" Or _
        txtIY1.Text = "" Or _
        txtIY2.Text = "" Then Exit Sub

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub


    Private Sub txtIY1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
   Handles txtIY1.KeyPress
        Dim ascnr As Integer

        ascnr = Asc(e.KeyChar)
        If ascnr = 8 Then Exit Sub


        ascnr = InputZahlenUndKomma(ascnr, txtIY1.Text)
        e.KeyChar = Chr(ascnr)
    End Sub

    Private Sub txtIY1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles txtIY1.TextChanged

        If bolRefresh = True Then Exit Sub
        '--- >> +-----------------+
        '        +++ Zoommode ??? +++
        '        +-----------------+
        If bolZoom = 1 Then Exit Sub
        '--- >> +-----------------+
        '        +++ Fehlerüerprüfung +++
        '        +-----------------+
        If bolReset = True Then Exit Sub

        ' Same completion as for the other range boxes; the new Text raises TextChanged again.
        If txtIY1.Text = "," Then txtIY1.Text = "0," : Exit Sub
        If txtIY1.Text = "-," Then txtIY1.Text = "-0," : Exit Sub
        If txtIX1.Text = "" Or _
        txtIX2.Text = "" Or _
        txtIY1.Text = "" Or _
        txtIY2.Text = "" Then Exit Sub

        ' Redraw in the current grid state after the Y range changed.
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)

        bolRefresh = False
    End Sub

#End Region

#End Region

End Class
