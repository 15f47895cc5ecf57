''' <summary>
''' The help window of frmLogarithmus: frmHelpFunktionen's window, showing Logarithmus.pdf.
''' </summary>
Public Class frmHelpLogarithmus
    Inherits frmHelpFunktionen

    Public Sub New()
        Me.Text = "Hilfe für Funktionen mit logarithmischen Achsen"
    End Sub

    Protected Overrides ReadOnly Property Datei As String
        Get
            Return "Logarithmus.pdf"
        End Get
    End Property
End Class
