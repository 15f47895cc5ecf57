Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

Public Class AchsenTests

    ''' <summary>Each module draws its axes (frmLogarithmus: its grid) in lblFHA's colour when it opens.</summary>
    <Fact>
    Public Sub OpeningEachModuleDrawsItsAxes()
        Ui.Run(Sub()
                   Dim Module_ As New Dictionary(Of String, Func(Of Form)) From {
                       {"frmFunktionen", Function() Forms.frmFunktionen},
                       {"frmParameter", Function() Forms.frmParameter},
                       {"frmKurvendiskussion", Function() Forms.frmKurvendiskussion},
                       {"frmIntegral", Function() Forms.frmIntegral},
                       {"frmLogarithmus", Function() Forms.frmLogarithmus}}
                   For Each m In Module_
                       Dim f = Oeffnen(m.Value)
                       Dim lblBG = f.Controls.Find("lblBG", True)(0)
                       Dim Farbe = f.Controls.Find("lblFHA", True)(0).BackColor
                       Assert.True(Zaehle(Bild(lblBG), Farbe) > 500, m.Key)
                   Next
               End Sub)
    End Sub

End Class
