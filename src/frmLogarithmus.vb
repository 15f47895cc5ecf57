<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLogarithmus
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblWarten As System.Windows.Forms.Label

    ' Minimum and maximum horizontal coordinates.
    Public dXmin As Double
    ''' <summary>
    ''' Nothing in this class keeps dXmin below dXmax. Both start at 0, an empty range, until code
    ''' assigns them.
    ''' </summary>
    Public dXmax As Double

    ' Minimum and maximum vertical coordinates.
    Public dYmin As Double
    ''' <summary>
    ''' As with the horizontal limits, no order is enforced between dYmin and dYmax, and both start
    ''' at 0 until set.
    ''' </summary>
    Public dYmax As Double

    ''' <summary>
    ''' These per-axis scale settings are Byte values rather than Boolean, so they can hold more
    ''' than two states. Neither is set in the constructor, so both start at 0.
    ''' </summary>
    Public bXlog As Byte
    Public bYlog As Byte

    ''' <summary>
    ''' These are initialised explicitly to False, which matches the Boolean default. They are
    ''' public, so code outside the form can read and set them directly.
    ''' </summary>
    Public bolReset As Boolean = False
    Public bolRefresh As Boolean = False

    ''' <summary>
    ''' Every WithEvents control field stays Nothing until InitializeComponent assigns it. Any code
    ''' in the constructor that touches a control must come after this call, or it will hit a null
    ''' reference.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws. Without it, an exception here would leave the window handle and the
        ' base resources undisposed.
        Try
            ' The container is only disposed on an explicit Dispose call, where disposing is True.
            ' When disposing is False, managed objects must not be touched. The Nothing check
            ' covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This must stay the final step so the base class tears down the form after the
            ' components it owns.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
