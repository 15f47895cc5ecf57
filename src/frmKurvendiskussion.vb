' Declares a designer-generated partial form that holds its controls, its disposal logic and
' public numeric state together. Each control sits in a Friend WithEvents field, so handlers in
' the class can bind to it with a Handles clause, and other code in the assembly can reach it
' directly. The Public fields hold Double, Integer and Boolean values that any holder of the form
' can read or overwrite. Construction sets the field initializers and then calls
' InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the container
        ' throws.
        Try
            ' When disposing is False, the call comes from finalization, so managed components are
            ' left alone. The Nothing check avoids a NullReferenceException when no container was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The declared types do not always match the name prefixes. lblErgebnis is a TextBox, txtPW1X,
    ''' txtPW1Y, txtPW2X and txtPW2Y are Labels, and the txtXA, txtYA, txtIX1, txtIX2, txtIY1,
    ''' txtIY2, txtStrich and txtIntervall fields are ComboBoxes, so code must use the members of
    ''' the actual type.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btCFkt As System.Windows.Forms.Button
    Friend WithEvents lblErgebnis As System.Windows.Forms.TextBox
    Friend WithEvents txtF As System.Windows.Forms.TextBox
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents btCX As System.Windows.Forms.Button
    Friend WithEvents btHilfe As System.Windows.Forms.Button
    Friend WithEvents txtHilfsgleichung As System.Windows.Forms.TextBox
    Friend WithEvents lblF5 As System.Windows.Forms.Label
    Friend WithEvents txtFKT4 As System.Windows.Forms.TextBox
    Friend WithEvents lblF4 As System.Windows.Forms.Label
    Friend WithEvents txtFKT3 As System.Windows.Forms.TextBox
    Friend WithEvents lblF3 As System.Windows.Forms.Label
    Friend WithEvents txtFKT2 As System.Windows.Forms.TextBox
    Friend WithEvents lblF2 As System.Windows.Forms.Label
    Friend WithEvents txtFKT1 As System.Windows.Forms.TextBox
    Friend WithEvents lblF1 As System.Windows.Forms.Label
    Friend WithEvents txtYA As System.Windows.Forms.ComboBox
    Friend WithEvents txtXA As System.Windows.Forms.ComboBox
    Friend WithEvents btHilfslinien As System.Windows.Forms.Button
    Friend WithEvents txtIY2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtIY1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtIX2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblFHA As System.Windows.Forms.Label
    Friend WithEvents txtIX1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblHGF As System.Windows.Forms.Label
    Friend WithEvents cbAHC As System.Windows.Forms.Button
    Friend WithEvents cbBackC As System.Windows.Forms.Button
    Friend WithEvents txtStrich As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtIntervall As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btVarB As System.Windows.Forms.Button
    Friend WithEvents btVarA As System.Windows.Forms.Button
    Friend WithEvents btVarD As System.Windows.Forms.Button
    Friend WithEvents btVarC As System.Windows.Forms.Button
    Friend WithEvents btVarG As System.Windows.Forms.Button
    Friend WithEvents btVarF As System.Windows.Forms.Button
    Friend WithEvents btStartKD As System.Windows.Forms.Button
    Friend WithEvents btC As System.Windows.Forms.Button
    Friend WithEvents rbX As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btPI As System.Windows.Forms.Button
    Friend WithEvents btE As System.Windows.Forms.Button
    Friend WithEvents btINT As System.Windows.Forms.Button
    Friend WithEvents btFIX As System.Windows.Forms.Button
    Friend WithEvents btBS As System.Windows.Forms.Button
    Friend WithEvents btATN As System.Windows.Forms.Button
    Friend WithEvents txtPW1Y As System.Windows.Forms.Label
    Friend WithEvents txtPW1X As System.Windows.Forms.Label
    Friend WithEvents lblP33 As System.Windows.Forms.Label
    Friend WithEvents lblP32 As System.Windows.Forms.Label
    Friend WithEvents txtPW2Y As System.Windows.Forms.Label
    Friend WithEvents txtPW2X As System.Windows.Forms.Label
    Friend WithEvents txtP01X As System.Windows.Forms.TextBox
    Friend WithEvents btCKo As System.Windows.Forms.Button
    Friend WithEvents lblMMPE3 As System.Windows.Forms.Label
    Friend WithEvents lblMMPE2 As System.Windows.Forms.Label
    Friend WithEvents lblMMPE1 As System.Windows.Forms.Label
    Friend WithEvents txtNSt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each field from here on is a Public per-instance value. Until it is assigned, a Boolean
    ''' starts False and a Double starts at 0.
    ''' </summary>
    Public bolPruefung As Boolean
    Public dA As Double
    Public dB As Double
    Public dC As Double
    Public dD As Double
    Public dF As Double
    Public hgA As Double
    Public hgB As Double
    Public hgC As Double
    Public hgD As Double
    Public hgF As Double
    Public dA1 As Double
    Public dA2 As Double
    Public dA3 As Double
    Public dB1 As Double
    Public dB2 As Double
    Public dB3 As Double
    Public dC1 As Double
    Public dC2 As Double
    Public dC3 As Double
    Public dD1 As Double
    ''' <summary>
    ''' bolZoom is declared Integer, not Boolean, so it starts at 0 and can hold values other than 0
    ''' and 1.
    ''' </summary>
    Public bolZoom As Integer
    ''' <summary>
    ''' The explicit False matches the default, so these two initializers leave the starting state
    ''' unchanged.
    ''' </summary>
    Public bolReset As Boolean = False
    Public bolRefresh As Boolean = False
    ''' <summary>
    ''' Both limits start at 620, but they are public and writable, so any code may change them
    ''' after construction.
    ''' </summary>
    Public Y0max As Integer = 620
    Public X0max As Integer = 620

    ''' <summary>
    ''' VB runs the field initializers above after the implicit base constructor and before this
    ''' body, so they are already set when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
