''' <summary>
''' The help window of frmParameter: frmHelpFunktionen's window, showing FunktionenParam.pdf.
''' </summary>
Public Class frmHelpFunktionenParam
    Inherits frmHelpFunktionen

    Public Sub New()
        Me.Text = "Hilfe für Funktionen in Parameterform"
    End Sub

    Protected Overrides ReadOnly Property Datei As String
        Get
            Return "FunktionenParam.pdf"
        End Get
    End Property
End Class
