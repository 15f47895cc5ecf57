''' <summary>
''' Serves as a launcher: each picture-box click handler opens one other form through its Visual
''' Basic default instance, so repeated clicks reuse that form instead of creating new ones.
''' </summary>
Public Class frmStart
    Private Sub pbFvonX_Click(sender As Object, e As EventArgs) Handles pbFvonX.Click
        ' Show is non-modal and returns at once, so this start form stays usable and several
        ' opened forms can be open together.
        frmFunktionen.Show()
    End Sub

    Private Sub pbFvonXY_Click(sender As Object, e As EventArgs) Handles pbFvonXY.Click
        frmParameter.Show()
    End Sub

    Private Sub pbKurvendiskussion_Click(sender As Object, e As EventArgs) Handles pbKurvendiskussion.Click
        frmKurvendiskussion.Show()
    End Sub

    Private Sub pbIntegral_Click(sender As Object, e As EventArgs) Handles pbIntegral.Click
        frmIntegral.Show()
    End Sub

    Private Sub pbLogarithmus_Click(sender As Object, e As EventArgs) Handles pbLogarithmus.Click
        frmLogarithmus.Show()
    End Sub

End Class
