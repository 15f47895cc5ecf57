' Manages a parameter-curve form: it loads named formula pairs from FunctionsParam.txt into a
' combo box, lets the user pick colours, and draws the coordinate axes on the square label lblBG.
' Load fills arrFKTP and starts Timer1, whose single tick redraws the helper lines once the form
' is up. Resize recomputes the square drawing size in Y0max and X0max, then redraws axes, helper
' lines and the first function in that order. Gitterkreuz leaves the pixel positions of the axes
' in X0 and Y0, which live outside this file's methods.
Imports System.IO
Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

    Friend WithEvents bt6 As System.Windows.Forms.Button
    Friend WithEvents bt5 As System.Windows.Forms.Button
    Friend WithEvents bt4 As System.Windows.Forms.Button
    Friend WithEvents bt3 As System.Windows.Forms.Button
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents bt1 As System.Windows.Forms.Button
    Friend WithEvents btKom As System.Windows.Forms.Button
    Friend WithEvents bt0 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btHelp As System.Windows.Forms.Button
    Friend WithEvents ob3xp As System.Windows.Forms.RadioButton
    Friend WithEvents ob2xp As System.Windows.Forms.RadioButton
    Friend WithEvents ob1xp As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblPo As System.Windows.Forms.Label
    Friend WithEvents lblZoom As System.Windows.Forms.Label
    Friend WithEvents lblZ As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtZ1p As System.Windows.Forms.TextBox
    Friend WithEvents ob2yp As System.Windows.Forms.RadioButton
    Friend WithEvents ob1yp As System.Windows.Forms.RadioButton
    Friend WithEvents ob3yp As System.Windows.Forms.RadioButton
    Friend WithEvents txtZ2p As System.Windows.Forms.TextBox
    Friend WithEvents txtZ3p As System.Windows.Forms.TextBox
    Friend WithEvents cbF1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbf2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbF3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbF4 As System.Windows.Forms.CheckBox
    Friend WithEvents txtZ4p As System.Windows.Forms.TextBox
    Friend WithEvents btCF8 As System.Windows.Forms.Button
    Friend WithEvents txtFkt4yp As System.Windows.Forms.TextBox
    Friend WithEvents ob4yp As System.Windows.Forms.RadioButton
    Friend WithEvents btCF7 As System.Windows.Forms.Button
    Friend WithEvents btFKT4p As System.Windows.Forms.Button
    Friend WithEvents txtFkt4xp As System.Windows.Forms.TextBox
    Friend WithEvents ob4xp As System.Windows.Forms.RadioButton
    Friend WithEvents lblF4p As System.Windows.Forms.Label
    Friend WithEvents btVarD As System.Windows.Forms.Button
    Friend WithEvents lblWarten As System.Windows.Forms.Label

    Private Sub frmParameter_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Any failure, such as a line without "|" (Stelle becomes 0 and Mid gets length -1), jumps
        ' to Fehler, which only closes the reader. Entries read so far stay in arrFKTP, but the
        ' combo box is then neither cleared nor refilled.
        On Error GoTo Fehler
        Dim I, j As Integer
        Dim ZeileT As String
        Dim Stelle As Integer
        Timer1.Enabled = True
        '------------Einlesen der vorbestückten Funktionen -----------------------------------------------------
        Dim DateiName As String
        ' When the file is missing, it is created with two default entries, so the reader below
        ' always has a file to open.
        DateiName = My.Application.Info.DirectoryPath & "\FunctionsParam.txt"
        j = 0
        If My.Computer.FileSystem.FileExists(DateiName) = True Then

        Else
            Dim sw As New IO.StreamWriter(DateiName)
            ' Each line holds a display name, then "|", then an expression in A, B, C, T and PI.
            ' The two defaults form the x and y parts of one curve.
            sw.WriteLine("Epizykloide mit R=A, r = B, a = C; x-Anteil|((A)+(B))*COS((T)-(PI)/2)-(C)*COS(((A)+(B))*((T))/(B)-(PI)/2)")
            sw.WriteLine("Epizykloide mit R=A, r = B, a = C; y-Anteil|((A)+(B))*SIN((T)-(PI)/2)-(C)*SIN(((A)+(B))*((T))/(B)-(PI)/2)")
            sw.Close()
        End If


        Dim sr As New IO.StreamReader(DateiName)


        Do
            ZeileT = sr.ReadLine
            ' ReadLine returns Nothing at end of file, and VB treats Nothing = "" as True. Reading
            ' therefore stops at end of file or at the first blank line, and lines after a blank
            ' one are ignored.
            If ZeileT = "" Then
                Exit Do
            End If
            ' Splits at the first "|" only, so the expression part may itself contain "|".
            Stelle = InStr(1, ZeileT, "|")
            arrFKTP(j, 0) = Mid(ZeileT, 1, Stelle - 1)
            ' Length Len - Stelle takes everything after the separator. For "Ab|X+1" (Len 6,
            ' Stelle 3), that is "X+1".
            arrFKTP(j, 1) = Mid(ZeileT, Stelle + 1, Len(ZeileT) - Stelle)

            j = j + 1
        Loop
        sr.Close()

        cbFunktionenP.Items.Clear()

        ' Lists slots 0 to 600 until the first empty one, numbering them from 1. For example, slot
        ' 2 appears as "3|name", so the number minus 1 is the arrFKTP index.
        For I = 0 To 600
            If arrFKTP(I, 0) = Nothing Then
                Exit For
            End If
            cbFunktionenP.Items.Add((I + 1) & "|" & arrFKTP(I, 0).ToString)

        Next

        Exit Sub
Fehler:
        If sr IsNot Nothing Then sr.Close()
    End Sub

    Private Sub frmParameter_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize

        ' The plot area is kept square: its side follows the form height, and X0max mirrors it.
        ' Gitterkreuz uses X0max for both axes.
        Y0max = Me.Height - 55
        X0max = Y0max
        lblBG.Height = Y0max
        lblBG.Width = Y0max

        Gitterkreuz()
        ' Toggling twice returns the button text to its previous state while running both XYEin
        ' and XYAus once, so the helper lines are redrawn at the new size.
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        btFKT1p_Click(sender, e)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The timer is switched off in its first tick, so this redraw happens exactly once after
        ' Load enabled it.
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        Timer1.Enabled = False
    End Sub

    Private Sub btColBack_Click(sender As System.Object, e As System.EventArgs) Handles cbBackC.Click
        Dim ZFarbe As Color
        ' The dialog starts with the current colour, so cancelling assigns the same colour back
        ' and nothing visibly changes.
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color
        ' Helper lines are redrawn with the double toggle so the new background shows behind them.
        btHilfslinien_Click(sender, e) : btHilfslinien_Click(sender, e)
    End Sub
    Private Sub lblColBack_Click(sender As System.Object, e As System.EventArgs) Handles lblHGF.Click
        Dim ZFarbe As Color
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e) : btHilfslinien_Click(sender, e)
    End Sub

    Private Sub cbAHC_Click(sender As System.Object, e As System.EventArgs) Handles cbAHC.Click
        Dim ZFarbe As Color
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        lblFHA.BackColor = ColorDialog.Color
        ' The axis colour also feeds Gitterkreuz through lblFHA.BackColor.
        btHilfslinien_Click(sender, e) : btHilfslinien_Click(sender, e)
    End Sub
    Private Sub lblFHA_Click(sender As System.Object, e As System.EventArgs) Handles lblFHA.Click
        Dim ZFarbe As Color
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        lblFHA.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e) : btHilfslinien_Click(sender, e)
    End Sub
    Private Sub lblF1p_Click(sender As System.Object, e As System.EventArgs) Handles lblF1p.Click
        Dim ZFarbe As Color
        ColorDialog.Color = lblF1p.BackColor
        ColorDialog.ShowDialog()
        lblF1p.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblF2p_Click(sender As System.Object, e As System.EventArgs) Handles lblF2p.Click
        Dim ZFarbe As Color
        ColorDialog.Color = lblF2p.BackColor
        ColorDialog.ShowDialog()
        lblF2p.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblF3p_Click(sender As System.Object, e As System.EventArgs) Handles lblF3p.Click
        Dim ZFarbe As Color
        ColorDialog.Color = lblF3p.BackColor
        ColorDialog.ShowDialog()
        lblF3p.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblF4p_Click(sender As System.Object, e As System.EventArgs) Handles lblF4p.Click
        Dim ZFarbe As Color
        ColorDialog.Color = lblF4p.BackColor
        ColorDialog.ShowDialog()
        lblF4p.BackColor = ColorDialog.Color
    End Sub
    Private Sub btHilfslinien_Click(sender As System.Object, e As System.EventArgs) Handles btHilfslinien.Click
        'Ein- bzw. Ausblenden der Hilfslinien
        On Error GoTo Fehler
        ' The button caption is the only state: a caption matching neither text does nothing, and
        ' errors are swallowed by falling through to the end.
        If btHilfslinien.Text = "Hilfslinien EIN" Then
            btHilfslinien.Text = "Hilfslinien AUS"
            XYEin()
        ElseIf btHilfslinien.Text = "Hilfslinien AUS" Then
            btHilfslinien.Text = "Hilfslinien EIN"
            XYAus()
        End If
Fehler:
    End Sub

    Private Sub Gitterkreuz()
        Dim X0PX As Double
        Dim Y0PX As Double
        Dim X2PX As Double
        Dim Y2PX As Double
        Dim g As System.Drawing.Graphics
        ' Drawing goes straight onto the label through CreateGraphics, so it is not kept and
        ' disappears at the label's next repaint.
        g = lblBG.CreateGraphics
        Dim Stift As New System.Drawing.Pen(Color.Black)
        On Error GoTo Fehler

        ' Repainting and letting the message loop finish first wipes the previously drawn lines
        ' before the new axes are drawn.
        Refresh()
        Application.DoEvents()
        ' Empty range fields skip drawing but still reach the disposal at Fehler. Non-numeric text
        ' makes CType raise an error, which ends up there as well.
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then
            GoTo Fehler
        Else
            X0PX = CType(txtIX1.Text, Double)
            X2PX = CType(txtIX2.Text, Double)
            Y0PX = CType(txtIY1.Text, Double)
            Y2PX = CType(txtIY2.Text, Double)
        End If
        If X0PX >= X2PX Then
            MsgBox("Der linke Wert des Def.-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical)
            GoTo Fehler
        End If
        If Y0PX >= Y2PX Then
            MsgBox("Der linke Wert des Werte-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical)
            GoTo Fehler
        End If
        Stift.Width = 2
        Stift.Color = lblFHA.BackColor
        ' Gives the pixel row of y = 0, counted from the top. For example, with X0max = 400 and a
        ' value range of -2 to 6: Y0 = 6 * 400 / 8 = 300. The line is only drawn strictly inside
        ' the area, so a range not spanning zero draws no x-axis.
        Y0 = Y2PX * (X0max / (Y2PX - Y0PX))
        If Y0 > 0 And Y0 < X0max Then
            g.DrawLine(Stift, 0, Y0, X0max, Y0)
        End If
        ' Gives the pixel column of x = 0. For example, with X0max = 400 and a domain of -1 to 3:
        ' X0 = 1 * 400 / 4 = 100. If the ranges are rejected above, X0 and Y0 keep their previous
        ' values.
        X0 = -1 * X0PX * X0max / (X2PX - X0PX)
        If X0 > 0 And X0 < X0max Then
            g.DrawLine(Stift, X0, 0, X0, X0max)
        End If

Fehler:
        ' The pen and the Graphics object are released on every path, because the label Fehler is
        ' also reached after normal drawing.
        Stift.Dispose()
        g.Dispose()
    End Sub
End Class
