' Draws the coordinate cross of a square plot area, loads named formulas from Functions.txt into
' arrFKT and the function combo box, and handles the colour choices and the auxiliary-line toggle
' of the integral form. Resizing sets the square size X0max. Gitterkreuz uses X0max to place the
' axes at the shared fields X0 and Y0. Resizing then replays the auxiliary-line toggle twice and
' redraws the function. The auxiliary-line state lives only in the btHilfslinien caption.
Imports System.IO

Partial Public Class frmIntegral
    Inherits System.Windows.Forms.Form

#Region "F1"
    ''' <summary>
    ''' Axes are drawn directly on the label surface, so they last only until the next repaint.
    ''' Empty or non-numeric range fields jump to CatchError, and nothing is drawn.
    ''' </summary>
    Private Sub Gitterkreuz()
        Dim pen As New Pen(Color.Black)
        Dim X1 As Double, X2 As Double, Y1 As Double, Y2 As Double

        Dim Grafik As System.Drawing.Graphics
        Grafik = lblBG.CreateGraphics()

        On Error GoTo CatchError

        ' Repainting first wipes earlier drawings before the new cross is drawn.
        Refresh()
        Application.DoEvents()

        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then GoTo CatchError

        X1 = txtIX1.Text
        X2 = txtIX2.Text
        Y1 = txtIY1.Text
        Y2 = txtIY2.Text

        pen.Width = 2.0F
        pen.Color = lblFHA.BackColor

        ' Gives the pixel row of y=0, with Y2 at the top. For example, Y1=-5, Y2=5 and X0max=400
        ' give Y0=200. Equal Y1 and Y2 give an infinite or NaN value, which fails the range test,
        ' so no line is drawn.
        Y0 = Y2 * X0max / (Y2 - Y1)
        If (Y0 > 0) And (Y0 < X0max) Then Grafik.DrawLine(pen, CSng(0), CSng(Y0), CSng(X0max), CSng(Y0))


        ' Gives the pixel column of x=0, with X1 at the left. For example, X1=-2, X2=6 and
        ' X0max=400 give X0=100. An axis outside the range is skipped.
        X0 = -1 * X1 * X0max / (X2 - X1)
        If (X0 > 0) And (X0 < X0max) Then Grafik.DrawLine(pen, CSng(X0), CSng(0), CSng(X0), CSng(X0max))

CatchError:
        Grafik.Dispose()
        pen.Dispose()

    End Sub

#End Region

#Region "Formular"

    Private Sub frmIntegral_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim intStelle As Integer
        Dim intZeile As Integer
        Dim Zeile As String
        Dim strFile As String
        Dim sw As StreamWriter
        Dim sr As StreamReader

        On Error GoTo EndError

        ' The timer replays the auxiliary-line toggle once, after loading.
        bolLoad = True
        Timer1.Enabled = True
        intZeile = 0

        strFile = My.Application.Info.DirectoryPath & "\Functions.txt"

        ' A missing file is created with one default half-circle entry, so the list is never empty
        ' on first start.
        If My.Computer.FileSystem.FileExists(strFile) = False Then
            sw = New StreamWriter(strFile)
            sw.WriteLine("oberer Halbkreis mit R=A|SQR((A)*(A)-((X)*(X)))")
            sw.Close()
        End If

        sr = New StreamReader(strFile)
        Do
            Zeile = sr.ReadLine()
            ' At end of file ReadLine returns Nothing, which VB compares equal to "". So a blank
            ' line and the end of the file both stop reading.
            If Zeile = "" Then Exit Do
            intStelle = InStr(1, Zeile, "|")

            ' Name is the text before the first "|". Example: "abc|X*X" gives intStelle=4 and
            ' length 3, so "abc"; the formula is "X*X". A line without "|" makes Mid raise an
            ' error, and loading ends at EndError.
            arrFKT(intZeile, 0) = Mid(Zeile, 1, Len(Zeile) - (Len(Zeile) - intStelle + 1))
            arrFKT(intZeile, 1) = Mid(Zeile, intStelle + 1, Len(Zeile) - intStelle)

            intZeile = intZeile + 1
        Loop While Not Zeile Is Nothing
        sr.Close()

        cbFunktionen.Items.Clear()

        ' Entries are numbered from 1, for example "1|oberer Halbkreis mit R=A". The first row
        ' without a name ends the list.
        For i = 0 To 300
            If arrFKT(i, 0) Is Nothing Then Exit For
            cbFunktionen.Items.Add(i + 1 & "|" & arrFKT(i, 0).ToString)
        Next

        bolLoad = False

        Exit Sub
EndError:
        If sr IsNot Nothing Then sr.Close()
        bolLoad = False
        Exit Sub
    End Sub

    Private Sub frmIntegral_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize

        ' The plot area is kept square and 55 pixels shorter than the form.
        Y0max = Me.Height - 55

        X0max = Y0max
        lblBG.Height = Y0max
        lblBG.Width = Y0max

        Gitterkreuz()
        ' Two toggles leave the caption as it was, but they run XYEin and XYAus once each, in an
        ' order set by the starting caption.
        btHilfslinien_Click(eventSender, eventArgs)
        btHilfslinien_Click(eventSender, eventArgs)
        btF1_Click(eventSender, eventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        btHilfslinien_Click(eventSender, eventArgs)
        btHilfslinien_Click(eventSender, eventArgs)
        Timer1.Enabled = False
    End Sub

#End Region

#Region "Farben"
    Private Sub btColBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbBackC.Click
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        ' Because the dialog starts at the current colour, cancelling leaves it unchanged. The
        ' swatch lblHGF follows lblBG.
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color
        btHilfslinien_Click(eventSender, eventArgs)
        btHilfslinien_Click(eventSender, eventArgs)

    End Sub

    Private Sub lblColBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblHGF.Click
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color
        btHilfslinien_Click(eventSender, eventArgs)
        btHilfslinien_Click(eventSender, eventArgs)

    End Sub
    Private Sub cbAHC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbAHC.Click
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        ' This colour becomes the axis pen colour in Gitterkreuz.
        lblFHA.BackColor = ColorDialog.Color
        btHilfslinien_Click(eventSender, eventArgs)
        btHilfslinien_Click(eventSender, eventArgs)

    End Sub
    Private Sub lblFHA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblFHA.Click
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        lblFHA.BackColor = ColorDialog.Color
        btHilfslinien_Click(eventSender, eventArgs)
        btHilfslinien_Click(eventSender, eventArgs)

    End Sub

    ''' <summary>
    ''' Only the swatch colour changes here, and nothing is redrawn.
    ''' </summary>
    Private Sub lblCF1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblF1.Click
        ColorDialog.Color = lblF1.BackColor
        ColorDialog.ShowDialog()
        lblF1.BackColor = ColorDialog.Color

    End Sub
    Private Sub lblFX1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblFX1.Click
        ColorDialog.Color = lblFX1.BackColor
        ColorDialog.ShowDialog()
        lblFX1.BackColor = ColorDialog.Color

    End Sub
    Private Sub lblFX0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblFX0.Click
        ColorDialog.Color = lblFX0.BackColor
        ColorDialog.ShowDialog()
        lblFX0.BackColor = ColorDialog.Color

    End Sub
#End Region

#Region "Hilfslinien"
    Private Sub btHilfslinien_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btHilfslinien.Click


        On Error GoTo EndError

        ' The caption names the next action: "Hilfslinien EIN" switches the lines on and sets the
        ' caption to AUS. Any other caption does nothing, and errors end silently at EndError.
        If btHilfslinien.Text = "Hilfslinien EIN" Then
            btHilfslinien.Text = "Hilfslinien AUS"
            XYEin()
            Exit Sub
        End If

        If btHilfslinien.Text = "Hilfslinien AUS" Then
            btHilfslinien.Text = "Hilfslinien EIN"
            XYAus()
            Exit Sub
        End If

        Exit Sub

EndError:
    End Sub

#End Region

End Class
