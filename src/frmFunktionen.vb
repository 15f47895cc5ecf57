' Declares the controls and a few public state values of a Windows Forms form, as one part of a
' partial class. Construction runs InitializeComponent, which fills the control fields, so nothing
' may touch them before the constructor returns. Every control field is declared WithEvents, so
' event handlers anywhere in the class can attach to it with a Handles clause. Disposal frees the
' components container first and then the form itself. The public fields at the end are plain
' shared state that any code holding the form can read or change directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must come first: until it runs, every control field below is Nothing,
    ''' and any access would throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is always disposed, even if releasing the
        ' components throws.
        Try
            ' The components are released only when disposing is True, meaning a call from Dispose
            ' rather than from a finalizer. The Nothing check covers a form whose designer never
            ' created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing on lets the base Form release its window handle and child controls
            ' by the same rule.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these as WithEvents lets a Handles clause attach to them. Reassigning one of these
    ''' fields moves its handlers to the new control.
    ''' </summary>
    Friend WithEvents bt66 As System.Windows.Forms.Button
    Friend WithEvents bt55 As System.Windows.Forms.Button
    Friend WithEvents bt44 As System.Windows.Forms.Button
    Friend WithEvents bt33 As System.Windows.Forms.Button
    Friend WithEvents bt22 As System.Windows.Forms.Button
    Friend WithEvents bt11 As System.Windows.Forms.Button
    Friend WithEvents btKomKom As System.Windows.Forms.Button
    Friend WithEvents bt00 As System.Windows.Forms.Button
    Friend WithEvents btPM As System.Windows.Forms.Button
    Friend WithEvents btCB As System.Windows.Forms.Button
    Friend WithEvents btPI As System.Windows.Forms.Button
    Friend WithEvents btE As System.Windows.Forms.Button
    Friend WithEvents btFKTStore As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update these controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btINT As System.Windows.Forms.Button
    Friend WithEvents btFIX As System.Windows.Forms.Button
    Friend WithEvents btBS As System.Windows.Forms.Button
    Friend WithEvents btATN As System.Windows.Forms.Button
    Friend WithEvents btSGN As System.Windows.Forms.Button
    Friend WithEvents btSIN As System.Windows.Forms.Button
    Friend WithEvents btCOS As System.Windows.Forms.Button
    Friend WithEvents btTAN As System.Windows.Forms.Button
    Friend WithEvents btABS As System.Windows.Forms.Button
    Friend WithEvents btKZ As System.Windows.Forms.Button
    Friend WithEvents btKA As System.Windows.Forms.Button
    Friend WithEvents btSQR As System.Windows.Forms.Button
    Friend WithEvents btMal As System.Windows.Forms.Button
    Friend WithEvents btPlus As System.Windows.Forms.Button
    Friend WithEvents btLOG As System.Windows.Forms.Button
    Friend WithEvents btDurch As System.Windows.Forms.Button
    Friend WithEvents btMinus As System.Windows.Forms.Button
    Friend WithEvents btEXP As System.Windows.Forms.Button
    Friend WithEvents btHoch As System.Windows.Forms.Button
    Friend WithEvents btVarX As System.Windows.Forms.Button
    Friend WithEvents bt9 As System.Windows.Forms.Button
    Friend WithEvents bt8 As System.Windows.Forms.Button
    Friend WithEvents bt7 As System.Windows.Forms.Button
    Friend WithEvents bt6 As System.Windows.Forms.Button
    Friend WithEvents bt5 As System.Windows.Forms.Button
    Friend WithEvents bt4 As System.Windows.Forms.Button
    Friend WithEvents bt3 As System.Windows.Forms.Button
    Friend WithEvents btHilfe As System.Windows.Forms.Button
    ''' <summary>
    ''' The text boxes, the labels and the button, radio button and second button declared further
    ''' down each come in six numbered copies, 1 to 6. Code that works on one number usually has to
    ''' be repeated or changed for all six.
    ''' </summary>
    Friend WithEvents txtFKT6 As System.Windows.Forms.TextBox
    Friend WithEvents lblF6 As System.Windows.Forms.Label
    Friend WithEvents txtFKT5 As System.Windows.Forms.TextBox
    Friend WithEvents lblF5 As System.Windows.Forms.Label
    Friend WithEvents txtFKT4 As System.Windows.Forms.TextBox
    Friend WithEvents lblF4 As System.Windows.Forms.Label
    Friend WithEvents txtFKT3 As System.Windows.Forms.TextBox
    Friend WithEvents lblF3 As System.Windows.Forms.Label
    Friend WithEvents txtFKT2 As System.Windows.Forms.TextBox
    Friend WithEvents lblF2 As System.Windows.Forms.Label
    Friend WithEvents txtFKT1 As System.Windows.Forms.TextBox
    Friend WithEvents lblF1 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are ComboBoxes, not TextBoxes, despite the txt prefix. Their Text can be typed in or
    ''' picked from a list, so the values read from them must be parsed.
    ''' </summary>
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
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents bt1 As System.Windows.Forms.Button
    Friend WithEvents btKom As System.Windows.Forms.Button
    Friend WithEvents bt0 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btHelp As System.Windows.Forms.Button
    ''' <summary>
    ''' Only one RadioButton in a container can be checked at a time. Selecting one of the six
    ''' clears any other in the same parent.
    ''' </summary>
    Friend WithEvents btCF6 As System.Windows.Forms.Button
    Friend WithEvents btF6 As System.Windows.Forms.Button
    Friend WithEvents obF6 As System.Windows.Forms.RadioButton
    Friend WithEvents btCF5 As System.Windows.Forms.Button
    Friend WithEvents btF5 As System.Windows.Forms.Button
    Friend WithEvents obF5 As System.Windows.Forms.RadioButton
    Friend WithEvents btCF4 As System.Windows.Forms.Button
    Friend WithEvents btF4 As System.Windows.Forms.Button
    Friend WithEvents obF4 As System.Windows.Forms.RadioButton
    Friend WithEvents btCF3 As System.Windows.Forms.Button
    Friend WithEvents btF3 As System.Windows.Forms.Button
    Friend WithEvents obF3 As System.Windows.Forms.RadioButton
    Friend WithEvents btCF2 As System.Windows.Forms.Button
    Friend WithEvents btF2 As System.Windows.Forms.Button
    Friend WithEvents obF2 As System.Windows.Forms.RadioButton
    Friend WithEvents btCF1 As System.Windows.Forms.Button
    Friend WithEvents btF1 As System.Windows.Forms.Button
    Friend WithEvents obF1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblPo As System.Windows.Forms.Label
    ''' <summary>
    ''' This field is a PictureBox despite its lbl prefix. Code that treats it as a Label will not
    ''' compile.
    ''' </summary>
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
    ''' <summary>
    ''' Inside this class, the bare name ColorDialog refers to this field. That is why the type has
    ''' to be written fully qualified.
    ''' </summary>
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents btReset As System.Windows.Forms.Button
    Friend WithEvents btAlleZ As System.Windows.Forms.Button
    Friend WithEvents lblWarten As System.Windows.Forms.Label

    ''' <summary>
    ''' Despite the bol prefix this is an Integer, so it can hold any whole number, not just True or
    ''' False. It starts at 0 because it has no initializer.
    ''' </summary>
    Public bolZoom As Integer
    ''' <summary>
    ''' Both flags start False and are public, so other code can set them on this form instance and
    ''' then read them back.
    ''' </summary>
    Public bolReset As Boolean = False
    Public bolRefresh As Boolean = False
    ''' <summary>
    ''' Both values are declared on one line, start at 620, and are public Integers, so any caller
    ''' can change either one independently.
    ''' </summary>
    Public X0max As Integer = 620, y0max As Integer = 620
End Class
