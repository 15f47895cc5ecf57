' Sets up a plotting form that loads named function expressions from a text file, lets the user
' choose display colours, and turns axis-range text into numeric limits with a linear or
' logarithmic flag. On load the form creates a default function file if none exists, fills the
' shared arrFKT table from it and lists the entries in cbFunktionen. Timer1 fires once after
' loading, and each colour change calls btHilfslinien_Click twice. The button caption is the only
' record of the on/off state, so two toggles run both XYEin and XYAus once while leaving the
' caption unchanged. XminXmaxYminYmax writes the shared fields dXmin, dXmax, bXlog, dYmin, dYmax
' and bYlog.
Imports System.Math
Partial Public Class frmLogarithmus
    Inherits System.Windows.Forms.Form

    Private Sub frmLogarithmus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any runtime error, such as a stored line without a pipe, jumps to the end label, so
        ' every later step of loading, including filling the combo box, is skipped.
        On Error GoTo ERR_frmLogarithmus_Load
        ' The timer is armed here so its single tick runs the double toggle once the load work is
        ' done.
        Timer1.Enabled = True
        Dim sDatei As String, Z As Integer, Z1 As Integer = 0, StrPos As Integer, STR2 As String
10:      sDatei = My.Application.Info.DirectoryPath & "\FunctionsLog.txt"
20:      If My.Computer.FileSystem.FileExists(sDatei) = False Then
30:          Dim sw As New IO.StreamWriter(sDatei)
40:          sw.WriteLine("oberer Halbkreis mit R=A|SQR((A)*(A)-((X)*(X)))")
50:          sw.WriteLine("unterer Halbkreis mit R=A|-SQR((A)*(A)-((X)*(X)))")
70:          sw.Close()
80:      End If
90:      Using reader As New IO.StreamReader(sDatei)
100:         Do
110:             STR2 = reader.ReadLine
120:             If STR2 = "" Then Exit Do
130:             StrPos = InStr(1, STR2, "|")
140:             arrFKT(Z1, 0) = Mid(STR2, 1, StrPos - 1)
150:             arrFKT(Z1, 1) = Mid(STR2, StrPos + 1, Len(STR2) - StrPos)
160:             Z1 = Z1 + 1
170:         Loop
180:         reader.Close()
190:     End Using
200:     cbFunktionen.Items.Clear()
210:     For Z = 0 To 300
220:         If arrFKT(Z, 0) Is Nothing Then Exit For
230:         cbFunktionen.Items.Add(CStr(Z + 1) & "|" & arrFKT(Z, 0).ToString)
240:     Next
ERR_frmLogarithmus_Load:
    End Sub 'frmLogarithmus_Load

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The handler toggles twice so that both XYEin and XYAus run in caption order, the caption
        ' ends where it began, and the timer is then switched off so this happens only once.
        btHilfslinien_Click(sender, e) : btHilfslinien_Click(sender, e) : Timer1.Enabled = False
    End Sub 'Timer1_Tick

#Region "Alle Farbänderungen"
    ''' <summary>
    ''' The dialog result is not checked. On Cancel the dialog keeps the preset colour, so the
    ''' current background is simply assigned again. Both colour labels get the same value so they
    ''' stay in step.
    ''' </summary>
    Private Sub btColBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBackC.Click
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color
        ' The double toggle runs XYEin and XYAus with the new colour while leaving the on/off
        ' caption unchanged.
        btHilfslinien_Click(sender, e) : btHilfslinien_Click(sender, e)
    End Sub 'btColBack_Click
    ''' <summary>
    ''' Does the same as btColBack_Click, so clicking the swatch label works like the button.
    ''' </summary>
    Private Sub lblColBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHGF.Click
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e) : btHilfslinien_Click(sender, e)
    End Sub 'lblColBack_Click
    ''' <summary>
    ''' Picks the colour shown in lblFHA and then runs the double toggle so the change takes effect.
    ''' </summary>
    Private Sub cbAHC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAHC.Click
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        lblFHA.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e) : btHilfslinien_Click(sender, e)
    End Sub 'cbAHC_Click
    Private Sub lblFHA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFHA.Click
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        lblFHA.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e) : btHilfslinien_Click(sender, e)
    End Sub 'lblFHA_Click
    ''' <summary>
    ''' Each of the six function colour labels stores its own colour in its BackColor and does not
    ''' toggle, so nothing is redrawn here.
    ''' </summary>
    Private Sub lblCF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF1.Click
        ColorDialog.Color = lblF1.BackColor
        ColorDialog.ShowDialog()
        lblF1.BackColor = ColorDialog.Color
    End Sub 'lblCF1_Click
    Private Sub lblCF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF2.Click
        ColorDialog.Color = lblF2.BackColor
        ColorDialog.ShowDialog()
        lblF2.BackColor = ColorDialog.Color
    End Sub 'lblCF2_Click
    Private Sub lblCF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF3.Click
        ColorDialog.Color = lblF3.BackColor
        ColorDialog.ShowDialog()
        lblF3.BackColor = ColorDialog.Color
    End Sub 'lblCF3_Click
    Private Sub lblCF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF4.Click
        ColorDialog.Color = lblF4.BackColor
        ColorDialog.ShowDialog()
        lblF4.BackColor = ColorDialog.Color
    End Sub 'lblCF4_Click
    Private Sub lblCF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF5.Click
        ColorDialog.Color = lblF5.BackColor
        ColorDialog.ShowDialog()
        ' Reading stops at the first empty line or at end of file, because ReadLine returns
        ' Nothing at the end and Nothing compares equal to "" in Visual Basic.
        lblF5.BackColor = ColorDialog.Color
    End Sub 'lblCF5_Click
    Private Sub lblCF6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF6.Click
        ColorDialog.Color = lblF6.BackColor
        ColorDialog.ShowDialog()
        lblF6.BackColor = ColorDialog.Color
    End Sub 'lblCF6_Click
#End Region

#Region "X min, X max, Y min, Y max"
    ''' <summary>
    ''' Spaces are removed before matching and decimals use a comma, so " 0,1 - 1 - 10 log" becomes
    ''' "0,1-1-10log" and gives dXmin 0.1, dXmax 10 and bXlog 1. Multi-decade entries keep only the
    ''' first and last bounds.
    ''' </summary>
    Private Sub XminXmaxYminYmax()
        Select Case Replace(txtIX1.Text, " ", "")
            Case "0-0,01lin"
                dXmin = 0
                dXmax = 0.01
                bXlog = 0
            Case "0-0,1lin"
                dXmin = 0
                dXmax = 0.1
                bXlog = 0
            Case "0-1lin"
                dXmin = 0
                dXmax = 1
                bXlog = 0
            Case "0-10lin"
                dXmin = 0
                dXmax = 10
                bXlog = 0
            Case "0-100lin"
                dXmin = 0
                dXmax = 100
                bXlog = 0
            Case "0-1000lin"
                dXmin = 0
                dXmax = 1000
                bXlog = 0
            Case "0,001-0,01log"
                dXmin = 0.001
                dXmax = 0.01
                bXlog = 1
            ' Only the first pipe splits the line: for "oberer Halbkreis mit R=A|SQR(...)" the
            ' pipe is at 25, giving the name from characters 1 to 24 and the expression from
            ' character 26 to the end.
            Case "0,01-0,1log"
                dXmin = 0.01
                dXmax = 0.1
                bXlog = 1
            Case "0,1-1log"
                dXmin = 0.1
                dXmax = 1
                bXlog = 1
            Case "1-10log"
                dXmin = 1
                dXmax = 10
                bXlog = 1
            Case "10-100log"
                dXmin = 10
                dXmax = 100
                bXlog = 1
            Case "100-1000log"
                dXmin = 100
                dXmax = 1000
                bXlog = 1
            Case "0,001-0,01-0,1log"
                dXmin = 0.001
                dXmax = 0.1
                bXlog = 1
            Case "0,01-0,1-1log"
                dXmin = 0.01
                dXmax = 1
                bXlog = 1
            Case "0,1-1-10log"
                dXmin = 0.1
                dXmax = 10
                bXlog = 1
            Case "1-10-100log"
                dXmin = 1
                dXmax = 100
                bXlog = 1
            Case "10-100-1000log"
                dXmin = 10
                dXmax = 1000
                bXlog = 1
            Case "0,001-0,01-0,1-1log"
                dXmin = 0.001
                dXmax = 1
                bXlog = 1
            Case "0,01-0,1-1-10log"
                dXmin = 0.01
                dXmax = 10
                bXlog = 1
            Case "0,1-1-10-100log"
                dXmin = 0.1
                dXmax = 100
                bXlog = 1
            Case "1-10-100-1000log"
                dXmin = 1
                dXmax = 1000
                bXlog = 1
            ' Unknown x text shows a message, sets both limits to 0 and bXlog to 10, and exits, so
            ' the y text is not evaluated and the y fields keep their earlier values.
            Case Else
                MsgBox("Fehler im Definitionsbereich." & vbNewLine & "Bitte nur einen Eintrag aus der Liste wählen!" & vbNewLine & "Nicht alle x-Abstände sind erlaubt.", MsgBoxStyle.Critical, "Fehler im Definitionsbereich")
                dXmin = 0
                dXmax = 0
                bXlog = 10
                Exit Sub
        End Select 'Replace(txtIX1.Text, " ", "")
        ' The y list uses the same format but adds ranges with negative lower bounds, for example
        ' "-10-+100lin" gives -10 to 100, and it has no x-style ranges below 0 to 1 linear.
        Select Case Replace(txtIY1.Text, " ", "")
            Case "0-1lin"
                dYmin = 0
                dYmax = 1
                bYlog = 0
            Case "0-10lin"
                dYmin = 0
                ' Each combo item is the 1-based row number, a pipe and the name, for example
                ' "1|oberer Halbkreis mit R=A". Listing stops at the first row whose name is
                ' Nothing.
                dYmax = 10
                bYlog = 0
            Case "0-100lin"
                dYmin = 0
                dYmax = 100
                bYlog = 0
            Case "0-1000lin"
                dYmin = 0
                dYmax = 1000
                bYlog = 0
            Case "-10-+10lin"
                dYmin = -10
                dYmax = 10
                bYlog = 0
            Case "-10-+100lin"
                dYmin = -10
                dYmax = 100
                bYlog = 0
            Case "-100-+1000lin"
                dYmin = -100
                dYmax = 1000
                bYlog = 0
            Case "0,001-0,01log"
                dYmin = 0.001
                dYmax = 0.01
                bYlog = 1
            Case "0,01-0,1log"
                dYmin = 0.01
                dYmax = 0.1
                bYlog = 1
            Case "0,1-1log"
                dYmin = 0.1
                dYmax = 1
                bYlog = 1
            Case "1-10log"
                dYmin = 1
                dYmax = 10
                bYlog = 1
            Case "10-100log"
                dYmin = 10
                dYmax = 100
                bYlog = 1
            Case "100-1000log"
                dYmin = 100
                dYmax = 1000
                bYlog = 1
            Case "0,001-0,01-0,1log"
                dYmin = 0.001
                dYmax = 0.1
                bYlog = 1
            Case "0,01-0,1-1log"
                dYmin = 0.01
                dYmax = 1
                bYlog = 1
            Case "0,1-1-10log"
                dYmin = 0.1
                dYmax = 10
                bYlog = 1
            Case "1-10-100log"
                dYmin = 1
                dYmax = 100
                bYlog = 1
            Case "10-100-1000log"
                dYmin = 10
                dYmax = 1000
                bYlog = 1
            Case "0,001-0,01-0,1-1log"
                dYmin = 0.001
                dYmax = 1
                bYlog = 1
            Case "0,01-0,1-1-10log"
                dYmin = 0.01
                dYmax = 10
                bYlog = 1
            Case "0,1-1-10-100log"
                dYmin = 0.1
                dYmax = 100
                bYlog = 1
            Case "1-10-100-1000log"
                dYmin = 1
                dYmax = 1000
                bYlog = 1
            ' Unknown y text sets the y limits to 0 and bYlog to 10, the same values the x branch
            ' uses.
            Case Else
                MsgBox("Fehler im Wertebereich." & vbNewLine & "Bitte nur einen Eintrag aus der Liste wählen!" & vbNewLine & "Nicht alle y-Abstände sind erlaubt.", MsgBoxStyle.Critical, "Fehler im Wertebereich")
                dYmin = 0
                dYmax = 0
                bYlog = 10
                Exit Sub
        End Select 'Replace(txtIY1.Text, " ", "")
    End Sub 'XminXmaxYminYmax
#End Region

    ''' <summary>
    ''' The caption is the only state here: "Hilfslinien EIN" switches to AUS and calls XYEin, and
    ''' the reverse calls XYAus. Any other caption does nothing.
    ''' </summary>
    Private Sub btHilfslinien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHilfslinien.Click
        ' Errors from XYEin or XYAus are discarded by jumping to the end label, and the caption
        ' has already been changed before either call runs.
        On Error GoTo Err_btHilfslinien_Click
        If btHilfslinien.Text = "Hilfslinien EIN" Then
            btHilfslinien.Text = "Hilfslinien AUS"
            XYEin()
        ElseIf btHilfslinien.Text = "Hilfslinien AUS" Then
            btHilfslinien.Text = "Hilfslinien EIN"
            XYAus()
        End If
Err_btHilfslinien_Click:
    End Sub 'btHilfslinien_Click
End Class 'frmLogarithmus
