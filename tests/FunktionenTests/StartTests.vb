Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub MainFormIsFrmStartAndEachPictureOpensItsModule()
        Ui.Run(Sub()
                   ' The start that the program itself runs: My.Application creates its main form.
                   Dim app As New Funktionen.My.MyApplication()
                   Dim Basis = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
                   ' OnCreateMainForm is protected, so reflection calls it to set MainForm the way
                   ' the program's own start does.
                   Basis.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
                   Dim start = DirectCast(Basis.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Funktionen.frmStart)
                   ' Same, not Equal: the main form must be the very default instance that Forms
                   ' hands out.
                   Assert.Same(Forms.frmStart, start)
                   start.Show()
                   Pump()
                   ' Getters, not forms, so each default instance is fetched only after its
                   ' picture's click has run.
                   Dim Paare As New Dictionary(Of Control, Func(Of Form)) From {
                       {start.pbFvonX, Function() Forms.frmFunktionen},
                       {start.pbFvonXY, Function() Forms.frmParameter},
                       {start.pbKurvendiskussion, Function() Forms.frmKurvendiskussion},
                       {start.pbIntegral, Function() Forms.frmIntegral},
                       {start.pbLogarithmus, Function() Forms.frmLogarithmus}}
                   For Each p In Paare
                       Klick(p.Key)
                       ' Longer than Klick's own pump, so the opened module has time to show
                       ' before Visible is checked.
                       Pump(500)
                       ' The picture's name labels a failure.
                       Assert.True(p.Value()().Visible, p.Key.Name)
                   Next
               End Sub)
    End Sub

End Class
