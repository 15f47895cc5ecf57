''' <summary>
''' The help window of frmKurvendiskussion: frmHelpFunktionen's window, showing Kurvendiskussion.pdf.
''' </summary>
Public Class frmHelpKD
    Inherits frmHelpFunktionen

    Public Sub New()
        Me.Text = "Hilfe für Kurvendiskussion"
    End Sub

    Protected Overrides ReadOnly Property Datei As String
        Get
            Return "Kurvendiskussion.pdf"
        End Get
    End Property
End Class
