''' <summary>
''' The help window of frmIntegral: frmHelpFunktionen's window, showing Integral.pdf.
''' </summary>
Public Class frmHelpIntegral
    Inherits frmHelpFunktionen

    Public Sub New()
        Me.Text = "Hilfe für Integral"
    End Sub

    Protected Overrides ReadOnly Property Datei As String
        Get
            Return "Integral.pdf"
        End Get
    End Property
End Class
