Public Class frmHelpIntegral
    Private Sub frmHelpIntegral_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strPath As String

        strPath = My.Application.Info.DirectoryPath

        ' Shows Integral.pdf from the program directory inside the browser control.
        WebBrowser1.Navigate(New Uri(strPath & "\Integral.pdf"))

    End Sub

    Private Sub frmHelpIntegral_ResizeEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        ' Keeps the browser 120 pixels smaller than the window in width and height.
        WebBrowser1.Width = Me.Width - 120
        WebBrowser1.Height = Me.Height - 120
    End Sub
End Class
