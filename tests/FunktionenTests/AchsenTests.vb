Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

Public Class AchsenTests

    ''' <summary>Each module, opened from frmStart, draws its axes (frmLogarithmus: its grid) in lblFHA's colour.</summary>
    <Fact>
    Public Sub OpeningEachModuleDrawsItsAxes()
        Ui.Run(Sub()
                   Dim start = Forms.frmStart
                   ' Keys are frmStart's picture boxes. Values are functions, called only inside
                   ' the loop after the other forms are closed, so each round fetches the module's
                   ' default instance anew.
                   Dim Module_ As New Dictionary(Of Control, Func(Of Form)) From {
                       {start.pbFvonX, Function() Forms.frmFunktionen},
                       {start.pbFvonXY, Function() Forms.frmParameter},
                       {start.pbKurvendiskussion, Function() Forms.frmKurvendiskussion},
                       {start.pbIntegral, Function() Forms.frmIntegral},
                       {start.pbLogarithmus, Function() Forms.frmLogarithmus}}
                   For Each m In Module_
                       ' ToList copies OpenForms first, because closing a form removes it from the
                       ' live collection while it is being enumerated.
                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                           If Not TypeOf f Is Funktionen.frmStart Then f.Close()
                       Next
                       start.Show()
                       Pump()
                       ' The module's default instance opens at the top left, so that its drawing area is on the screen.
                       Dim Modul = m.Value.Invoke()
                       Modul.StartPosition = FormStartPosition.Manual
                       Modul.Location = Point.Empty
                       Klick(m.Key)
                       Pump(1500)
                       ' Checks that the click showed the very instance whose position was set
                       ' above.
                       Assert.True(Modul.Visible, Modul.Name)
                       Dim Farbe = Modul.Controls.Find("lblFHA", True)(0).BackColor
                       Dim lblBG = Modul.Controls.Find("lblBG", True)(0)
                       ' GetField finds only a public field named X0max; a module without one is
                       ' measured as 429 pixels square.
                       Dim Feld = Modul.GetType().GetField("X0max")
                       Dim Seite = If(Feld Is Nothing, 429, CInt(Feld.GetValue(Modul)))
                       ' The count must exceed three times the side, for example over 1287 pixels
                       ' for 429, which needs more axis colour than three full-length lines.
                       Assert.True(Zaehle(Bild(lblBG, Seite), Farbe) > 3 * Seite, Modul.Name)
                       ' CF redraws them.
                       Klick(Modul.Controls.Find("btCFkt", True)(0))
                       Assert.True(Zaehle(Bild(lblBG, Seite), Farbe) > 3 * Seite, Modul.Name & " CF")
                   Next
               End Sub)
    End Sub

End Class
