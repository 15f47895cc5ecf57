' Declares the controls and public state fields of a Windows Forms window as a partial class,
' which the compiler merges with any other declarations of frmIntegral. Each control field is
' marked WithEvents, so methods of the class can attach to its events with Handles clauses. The
' constructor builds the window through InitializeComponent, and Dispose releases the component
' container before the base form cleans itself up.
Imports System.Drawing.Drawing2D
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIntegral
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents makes the Handles binding follow the field, so assigning a new control here moves
    ''' existing handlers to it.
    ''' </summary>
    Friend WithEvents bt8 As System.Windows.Forms.Button
    Friend WithEvents bt7 As System.Windows.Forms.Button
    Friend WithEvents bt6 As System.Windows.Forms.Button
    Friend WithEvents bt5 As System.Windows.Forms.Button
    Friend WithEvents bt4 As System.Windows.Forms.Button
    Friend WithEvents bt3 As System.Windows.Forms.Button
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents bt1 As System.Windows.Forms.Button
    Friend WithEvents btKom As System.Windows.Forms.Button
    Friend WithEvents bt0 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btHelp As System.Windows.Forms.Button
    Friend WithEvents btCF1 As System.Windows.Forms.Button
    Friend WithEvents btF1 As System.Windows.Forms.Button
    Friend WithEvents lblPo As System.Windows.Forms.Label
    Friend WithEvents lblBG As System.Windows.Forms.PictureBox
    Friend WithEvents lblZoom As System.Windows.Forms.Label
    Friend WithEvents lblZ As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btReset As System.Windows.Forms.Button
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtX0 As System.Windows.Forms.TextBox
    Friend WithEvents txtX1 As System.Windows.Forms.TextBox
    Friend WithEvents rbUG As System.Windows.Forms.RadioButton
    Friend WithEvents rbOG As System.Windows.Forms.RadioButton
    Friend WithEvents cbSteps As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtErgebnisIntegral As System.Windows.Forms.TextBox
    Friend WithEvents lblFX0 As System.Windows.Forms.Label
    Friend WithEvents lblFX1 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents btCUG As System.Windows.Forms.Button
    Friend WithEvents btCOG As System.Windows.Forms.Button
    Friend WithEvents cbAbsolut As System.Windows.Forms.CheckBox
    Friend WithEvents lblWarten As System.Windows.Forms.Label

    ''' <summary>
    ''' Declared as Integer rather than Boolean, so it can hold any whole number, not only True or
    ''' False.
    ''' </summary>
    Public bolZoom As Integer
    Public bolReset As Boolean = False
    Public bolRefresh As Boolean = False
    ''' <summary>
    ''' Both limits start at 620 and are Public, so code outside the form can read or change them.
    ''' </summary>
    Public X0max As Integer = 620
    Public Y0max As Integer = 620
    ''' <summary>
    ''' Starts as True, unlike bolReset and bolRefresh, which start as False.
    ''' </summary>
    Public bolLoad As Boolean = True

    ''' <summary>
    ''' The control fields stay Nothing until InitializeComponent runs, so nothing may use them
    ''' before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is disposed even if releasing the components
        ' throws.
        Try
            ' Managed components are released only when disposing is True; components may be
            ' Nothing, and the check skips it then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
