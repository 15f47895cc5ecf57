Public Class frmHelpFunktionen
    Private Sub frmHelpFunktionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strPath As String

        strPath = My.Application.Info.DirectoryPath

        ' Shows the help PDF (Funktionen.pdf here) from the program directory inside the browser control.
        WebBrowser1.Navigate(New Uri(strPath & "\" & Datei))

    End Sub

    ''' <summary>The help PDF that this window shows; the other modules' help windows name their own.</summary>
    Protected Overridable ReadOnly Property Datei As String
        Get
            Return "Funktionen.pdf"
        End Get
    End Property

    Private Sub frmHelpFunktionen_ResizeEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        ' Keeps the browser 120 pixels smaller than the window in width and height.
        WebBrowser1.Width = Me.Width - 120
        WebBrowser1.Height = Me.Height - 120
    End Sub
End Class
