' Loads a list of named function expressions from a text file beside the program into a combo box,
' and draws a coordinate system on the square label lblBG. Gitterkreuz computes the pixel
' positions X0 and Y0 of the axes from the four range boxes and draws the axes. XYEin then draws
' grid lines spaced by the txtXA and txtYA values outward from those positions, so it depends on
' Gitterkreuz having run first. The caption of btHilfslinien holds the grid state, and most
' handlers redraw by calling btHilfslinien_Click twice, which flips the caption back and repaints
' the axes plus, when the caption reads "Hilfslinien AUS", the grid. The shared flags bolRefresh,
' bolReset and bolZoom suppress these redraws while other code changes the inputs.
Option Strict On
Option Explicit On


Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form


    Private Sub frmFunktionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error GoTo errLoad

        Timer1.Enabled = True

        Dim s, sA As String
        Dim z, i As Integer
        Dim schreib As IO.StreamWriter
        Dim lese As IO.StreamReader
        '[Ini-datei]
        z = 0
        ' The file sits in the program's directory; when it is missing it is created with one
        ' sample entry, so the reader below has a file to open.
        s = My.Application.Info.DirectoryPath & "\Functions.txt"
        If My.Computer.FileSystem.FileExists(s) = False Then
            '[Neue Ini-Datei anlegen]
            schreib = New IO.StreamWriter(s)
            ' Format of every entry: display name, a vertical bar, then the expression text.
            schreib.WriteLine("oberer Halbkreis mit R=A|SQR((A)*(A)-((X)*(X)))")
            schreib.Close()
        End If
        '[Einträge eintragen]
        lese = New IO.StreamReader(s)
        Do
            sA = lese.ReadLine
            ' ReadLine returns Nothing at end of file, which VB compares equal to "", so reading
            ' stops at the end or at the first blank line, and lines after a blank one are
            ' ignored.
            If sA = "" Then Exit Do
            ' Splits at the first bar only. A line without a bar gives i = 0, so Mid gets a length
            ' of -1 and raises an error, which jumps to errLoad and skips filling the combo box.
            i = InStr(1, sA, "|")
            arrFKT(z, 0) = Mid(sA, 1, i - 1)
            ' Example: "Line|X*X" gives i = 5, the name "Line", and Mid from position 6 with
            ' length 8 - 5 = 3, which is "X*X".
            arrFKT(z, 1) = Mid(sA, i + 1, Len(sA) - i)
            z = z + 1
        Loop
        lese.Close()

        cbFunktionen.Items.Clear()

        z = 0
        Do
            If arrFKT(z, 0) Is Nothing Then Exit Do
            ' Items read as number, bar, name, where the number is the arrFKT row plus one;
            ' listing stops at the first empty row or after row 300, so at most 301 entries.
            cbFunktionen.Items.Add(CStr(z + 1) & "|" & arrFKT(z, 0).ToString)
            z = z + 1
        Loop While z <= 300

        Exit Sub
errLoad:
        ' Reached only through an error; the reader is closed if it was opened.
        If lese IsNot Nothing Then lese.Close()
    End Sub
    Private Sub frmFunktionen_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' The plot area is kept square: its side is the form height minus 55 pixels, and the
        ' drawing code uses X0max as both width and height.
        y0max = Me.Height - 55
        X0max = y0max
        lblBG.Height = y0max
        lblBG.Width = y0max
        ' Redraws the axes at the new size; the double toggle then repaints the grid lines if they
        ' were on.
        Gitterkreuz()
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        btF1_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Started in Load, this does one redraw when it first fires and then switches itself off, so
    ''' it runs once per load.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        Timer1.Enabled = False
    End Sub
    Private Sub btColBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBackC.Click

        ' The dialog is preset with the current color and its result is not checked, so Cancel
        ' leaves the color unchanged.
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub
    Private Sub lblColBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHGF.Click


        ' Same action as the cbBackC handler, reached by clicking the swatch lblHGF itself.
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub
    Private Sub cbAHC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAHC.Click
        ' lblFHA's BackColor is the pen color for both the axes and the grid lines, so the double
        ' toggle redraws them in the new color.
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        lblFHA.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub
    Private Sub lblFHA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFHA.Click
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        lblFHA.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub
    Private Sub lblCF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF1.Click
        ' lblF1 to lblF6 only store their colors here; no redraw is triggered.
        ColorDialog.Color = lblF1.BackColor
        ColorDialog.ShowDialog()
        lblF1.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblCF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF2.Click
        ColorDialog.Color = lblF2.BackColor
        ColorDialog.ShowDialog()
        lblF2.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblCF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF3.Click
        ColorDialog.Color = lblF3.BackColor
        ColorDialog.ShowDialog()
        lblF3.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblCF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF4.Click
        ColorDialog.Color = lblF4.BackColor
        ColorDialog.ShowDialog()
        lblF4.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblCF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF5.Click
        ColorDialog.Color = lblF5.BackColor
        ColorDialog.ShowDialog()
        lblF5.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblCF6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF6.Click
        ColorDialog.Color = lblF6.BackColor
        ColorDialog.ShowDialog()
        lblF6.BackColor = ColorDialog.Color
    End Sub
    Private Sub btHilfslinien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHilfslinien.Click

        On Error GoTo errHilfslinien
        ' The caption names the action the button offers: "Hilfslinien EIN" means the grid is off
        ' and a click draws it, while "AUS" means it is on and a click repaints without it. Exit
        ' Sub after each branch keeps the second If from flipping the caption straight back.
        If btHilfslinien.Text = "Hilfslinien EIN" Then
            btHilfslinien.Text = "Hilfslinien AUS" : XYEin() : Exit Sub
        End If
        If btHilfslinien.Text = "Hilfslinien AUS" Then
            btHilfslinien.Text = "Hilfslinien EIN" : XYAus() : Exit Sub
        End If
' Also reached when the caption matches neither text, in which case nothing happens.
errHilfslinien:
    End Sub
    Private Sub Gitterkreuz()

        ' Drawing through CreateGraphics is not kept by the control and is erased on repaint.
        ' Refresh and DoEvents run first so that pending repaints clear the old picture before the
        ' axes are drawn, not after.
        Dim zeichnen As Graphics = lblBG.CreateGraphics
        Dim myPen As New Pen(Color.Black)
        Dim XMax, YMin, XMin, YMax As Double

        On Error GoTo errGTK
        Me.Refresh()
        Application.DoEvents()
        ' Empty range boxes mean there is nothing to draw. Text that CDbl cannot parse, such as a
        ' lone "-", raises an error that is handled at errGTK.
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
        XMin = CDbl(txtIX1.Text)
        XMax = CDbl(txtIX2.Text)
        YMin = CDbl(txtIY1.Text)
        YMax = CDbl(txtIY2.Text)
        If XMin >= XMax Then MsgBox("Der linke Wert des Def.-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical) : Exit Sub
        If YMin >= YMax Then MsgBox("Der linke Wert des Werte-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical) : Exit Sub
        myPen.Width = 2
        myPen.Color = lblFHA.BackColor
        '[Achsenkreuz zeichnen]
        '[y0]
        Y0 = CLng(YMax * X0max / (YMax - YMin))

        ' An axis is drawn only when it lies strictly inside the area, so a range starting at 0
        ' (X0 = 0) shows no vertical axis, while X0 and Y0 keep out-of-area values for the grid
        ' code.
        If Y0 > 0 And Y0 < X0max Then zeichnen.DrawLine(myPen, CSng(0), CSng(Y0), CSng(X0max), CSng(CDbl(Y0)))
        X0 = CLng(-1 * (XMin * X0max / (XMax - XMin)))
        If X0 > 0 And X0 < X0max Then zeichnen.DrawLine(myPen, CSng(CDbl(X0)), CSng(0), CSng(CDbl(X0)), CSng(X0max))

' Normal completion also falls through to this label, so the graphics object and pen are disposed
' on both paths.
errGTK:
        zeichnen.Dispose()
        myPen.Dispose()
    End Sub
    Private Sub XYEin()

        Dim zeichnen As Graphics = lblBG.CreateGraphics
        Dim myPen As New Pen(Color.Black)
        Dim XMax, YMin, XMin, YMax, XA, YA As Double
        Dim Xneu, Yneu As Double
        Dim X, Y, Dx, Dy As Long
        Dim XAStr, YAStr As String


        myPen.Width = 1
        myPen.Color = lblFHA.BackColor
        On Error GoTo errXYEin
        ' With the caption "Hilfslinien EIN" the grid is off, so nothing is drawn. The checks
        ' below also skip a lone minus sign and spacing values that are empty or "0".
        If btHilfslinien.Text = "Hilfslinien EIN" Then Exit Sub
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
        If txtIX1.Text = "-" Or txtIX2.Text = "-" Or txtIY1.Text = "-" Or txtIY2.Text = "-" Then Exit Sub
        If txtXA.Text = "" Then Exit Sub
        If txtYA.Text = "" Then Exit Sub
        If txtXA.Text = "0" Or txtYA.Text = "0" Then Exit Sub
        XMin = CDbl(txtIX1.Text)
        XMax = CDbl(txtIX2.Text)
        YMin = CDbl(txtIY1.Text)
        YMax = CDbl(txtIY2.Text)
        XAStr = txtXA.Text
        YAStr = txtYA.Text
        '[X-Achse]
        Select Case XAStr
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
        '[Y-Achse]
        Select Case YAStr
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
        ' Xneu and Yneu are the grid steps in pixels: pixels per unit times the spacing. Example:
        ' an x range of -10 to 10, X0max = 400 and spacing 1 give 20 pixels; spacing Pi gives
        ' about 62.8.
        Xneu = X0max / (XMax - XMin) * XA
        Yneu = X0max / (YMax - YMin) * YA
        ' A zero or negative step would keep the loops below from ever reaching an edge, so
        ' drawing ends here; this also covers reversed ranges.
        If Xneu <= 0 Or Yneu <= 0 Then Exit Sub
        '[Wert auf x]
        Dx = 1
        Do
            ' Steps left from the vertical axis; the axis itself (Dx = 0) is left to Gitterkreuz.
            ' Positions at or beyond the right edge are skipped but still counted, so with X0 =
            ' 500, X0max = 400 and Xneu = 20 the first line drawn is at Dx = 6, X = 380. The left
            ' edge ends the loop.
            X = CLng(X0 - (Dx * Xneu))      'stehender Balken
            If X <= 0 Then Exit Do

            If X >= X0max Then

            Else
                zeichnen.DrawLine(myPen, CSng(X), CSng(0), CSng(X), CSng(X0max))
            End If

            Dx = Dx + 1
        Loop
        Dx = 1
        Do
            ' Mirror of the loop above, stepping right: positions at or left of 0 are skipped, so
            ' an axis lying left of the area still yields lines, and the right edge ends the loop.
            X = CLng(X0 + (Dx * Xneu))      'stehender Balken
            If X <= 0 Then

            Else
                If X >= X0max Then Exit Do
                zeichnen.DrawLine(myPen, CSng(X), CSng(0), CSng(X), CSng(X0max))
            End If
            Dx = Dx + 1
        Loop

        '[Wert auf y]
        Dy = 1
        Do
            ' Same scheme for horizontal lines. Smaller Y is higher on screen, so Y0 - Dy*Yneu
            ' steps toward larger y values and stops at the top edge.
            Y = CLng(Y0 - (Dy * Yneu))
            If Y <= 0 Then Exit Do
            If Y >= X0max Then

            Else
                zeichnen.DrawLine(myPen, CSng(0), CSng(Y), CSng(X0max), CSng(Y))
            End If

            Dy = Dy + 1
        Loop
        Dy = 1
        Do
            Y = CLng(Y0 + (Dy * Yneu))
            If Y <= 0 Then

            Else
                ' This is the last loop, so Exit Do leads straight to the end.
                If Y >= X0max Then Exit Do
                zeichnen.DrawLine(myPen, CSng(0), CSng(Y), CSng(X0max), CSng(Y))
            End If
            Dy = Dy + 1
        Loop

' Normal completion and any error both end here, releasing the graphics object and pen.
errXYEin:
        zeichnen.Dispose()
        myPen.Dispose()
    End Sub
    Private Sub XYAus()

        ' Refresh erases everything drawn with CreateGraphics on the area, grid included, and
        ' Gitterkreuz then redraws only the axes.
        Me.Refresh()
        Application.DoEvents()
        Gitterkreuz()

    End Sub
    Private Sub txtIX1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIX1.SelectedIndexChanged
        ' bolRefresh blocks re-entry while this redraw runs, and no redraw happens while bolZoom
        ' is 1. The double toggle repaints without changing the grid state.
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False

    End Sub
    Private Sub txtIX2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIX2.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub
    Private Sub txtIY1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIY1.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub
    Private Sub txtIY2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIY2.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub
    Private Sub txtXA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtXA.KeyPress
        Dim z As Integer
        ' A minus key is replaced by character code 0 here.
        If CStr(e.KeyChar) = "-" Then e.KeyChar = Chr(0) : Exit Sub
        z = Asc(e.KeyChar)
        ' Backspace (code 8) passes unchanged; every other key is replaced by the code
        ' InputZahlenUndKomma returns for it, given the current text.
        If z = 8 Then Exit Sub
        z = InputZahlenUndKomma(z, txtXA.Text)
        e.KeyChar = Chr(z)
    End Sub
    Private Sub txtYA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYA.KeyPress
        Dim z As Integer
        If CStr(e.KeyChar) = "-" Then e.KeyChar = Chr(0) : Exit Sub
        z = Asc(e.KeyChar)
        If z = 8 Then Exit Sub
        z = InputZahlenUndKomma(z, txtYA.Text)
        e.KeyChar = Chr(z)

    End Sub
    Private Sub txtXA_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtXA.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub
    Private Sub txtYA_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtYA.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub
    Private Sub txtIX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIX1.KeyPress
        Dim z As Integer
        ' The minus key is not blocked here, unlike in the spacing boxes; like every key except
        ' Backspace, it goes to InputZahlenUndKomma.
        z = Asc(e.KeyChar)
        If z = 8 Then Exit Sub

        z = InputZahlenUndKomma(z, txtIX1.Text)
        e.KeyChar = Chr(z)

    End Sub
    Private Sub txtIX1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIX1.TextChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub


        ' bolReset skips redraws while btReset fills all six boxes, so nothing is drawn from
        ' half-set values.
        If bolReset = True Then Exit Sub
        ' A lone comma is completed to "0,". Setting Text raises TextChanged again, and that
        ' nested call does the redraw, so this call exits.
        If txtIX1.Text = "," Then txtIX1.Text = "0," : Exit Sub
        If txtIX1.Text = "-," Then txtIX1.Text = "-0," : Exit Sub
        ' Redraws only once all four range boxes hold text.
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
    Private Sub txtIX2_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIX2.TextChanged

        If bolRefresh = True Then Exit Sub
        If bolReset = True Then Exit Sub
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
    Private Sub txtIY1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIY1.TextChanged

        If bolRefresh = True Then Exit Sub
        If bolReset = True Then Exit Sub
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
    Private Sub txtIY2_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIY2.TextChanged
        If bolReset = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If txtIY2.Text = "," Then txtIY2.Text = "0," : Exit Sub
        If txtIY2.Text = "-," Then txtIY2.Text = "-0," : Exit Sub
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub
    Private Sub btReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btReset.Click

        ' Set before the boxes change so that their TextChanged handlers skip redrawing; one
        ' double toggle then redraws with the defaults of -10 to 10 and spacing 1.
        bolReset = True
        txtIX1.Text = "-10"
        txtIX2.Text = "10"
        txtIY1.Text = "-10"
        txtIY2.Text = "10"
        txtXA.Text = "1"
        txtYA.Text = "1"
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        lblZoom.Text = "1"
        bolReset = False
        btAlleZ_Click(sender, e)
    End Sub
    Private Sub btCFkt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCFkt.Click
        ' One of the two toggled calls is XYAus, whose Refresh erases everything drawn on lblBG,
        ' so only the axes and, if on, the grid remain.
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        lblPo.Text = ""
    End Sub
End Class
