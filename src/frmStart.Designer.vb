<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pbLogarithmus = New System.Windows.Forms.PictureBox()
        Me.pbIntegral = New System.Windows.Forms.PictureBox()
        Me.pbKurvendiskussion = New System.Windows.Forms.PictureBox()
        Me.pbFvonXY = New System.Windows.Forms.PictureBox()
        Me.pbFvonX = New System.Windows.Forms.PictureBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.pbLogarithmus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIntegral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbKurvendiskussion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFvonXY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFvonX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 14)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Funktionen f(x)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(320, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(300, 14)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Funktionen in Parameterform"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(626, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(299, 14)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Kurvendiskussion"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(166, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 23)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "bestimmtes Integral"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(468, 236)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(310, 29)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Funktionen mit logarithmisch geteilten Achsen"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbLogarithmus
        '
        Me.pbLogarithmus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLogarithmus.Image = CType(resources.GetObject("pbLogarithmus.Image"), System.Drawing.Image)
        Me.pbLogarithmus.Location = New System.Drawing.Point(472, 269)
        Me.pbLogarithmus.Name = "pbLogarithmus"
        Me.pbLogarithmus.Size = New System.Drawing.Size(300, 180)
        Me.pbLogarithmus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLogarithmus.TabIndex = 4
        Me.pbLogarithmus.TabStop = False
        Me.ToolTip.SetToolTip(Me.pbLogarithmus, "Klick startet Unterprogramm Funktionen mit logarithmisch geteilten Achsen")
        '
        'pbIntegral
        '
        Me.pbIntegral.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbIntegral.Image = CType(resources.GetObject("pbIntegral.Image"), System.Drawing.Image)
        Me.pbIntegral.Location = New System.Drawing.Point(166, 269)
        Me.pbIntegral.Name = "pbIntegral"
        Me.pbIntegral.Size = New System.Drawing.Size(300, 180)
        Me.pbIntegral.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbIntegral.TabIndex = 3
        Me.pbIntegral.TabStop = False
        Me.ToolTip.SetToolTip(Me.pbIntegral, "Klick startet Unterprogramm bestimmtes Integral")
        '
        'pbKurvendiskussion
        '
        Me.pbKurvendiskussion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbKurvendiskussion.Image = CType(resources.GetObject("pbKurvendiskussion.Image"), System.Drawing.Image)
        Me.pbKurvendiskussion.Location = New System.Drawing.Point(626, 40)
        Me.pbKurvendiskussion.Name = "pbKurvendiskussion"
        Me.pbKurvendiskussion.Size = New System.Drawing.Size(300, 180)
        Me.pbKurvendiskussion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbKurvendiskussion.TabIndex = 2
        Me.pbKurvendiskussion.TabStop = False
        Me.ToolTip.SetToolTip(Me.pbKurvendiskussion, "Klick startet Unterprogramm Kurvendiskussion")
        '
        'pbFvonXY
        '
        Me.pbFvonXY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbFvonXY.Image = CType(resources.GetObject("pbFvonXY.Image"), System.Drawing.Image)
        Me.pbFvonXY.Location = New System.Drawing.Point(320, 40)
        Me.pbFvonXY.Name = "pbFvonXY"
        Me.pbFvonXY.Size = New System.Drawing.Size(300, 180)
        Me.pbFvonXY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbFvonXY.TabIndex = 1
        Me.pbFvonXY.TabStop = False
        Me.ToolTip.SetToolTip(Me.pbFvonXY, "Klick startet Unterprogramm  Funktionen in Parameterform")
        '
        'pbFvonX
        '
        Me.pbFvonX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbFvonX.Image = CType(resources.GetObject("pbFvonX.Image"), System.Drawing.Image)
        Me.pbFvonX.Location = New System.Drawing.Point(12, 40)
        Me.pbFvonX.Name = "pbFvonX"
        Me.pbFvonX.Size = New System.Drawing.Size(300, 180)
        Me.pbFvonX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbFvonX.TabIndex = 0
        Me.pbFvonX.TabStop = False
        Me.ToolTip.SetToolTip(Me.pbFvonX, "Klick startet Unterprogramm Funktionen")
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(818, 434)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 15)
        Me.Label6.TabIndex = 385
        Me.Label6.Text = "© SELVIRIO 2019"
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ClientSize = New System.Drawing.Size(937, 454)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pbLogarithmus)
        Me.Controls.Add(Me.pbIntegral)
        Me.Controls.Add(Me.pbKurvendiskussion)
        Me.Controls.Add(Me.pbFvonXY)
        Me.Controls.Add(Me.pbFvonX)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmStart"
        Me.Text = "Graphische Darstellung von Funktionrn"
        CType(Me.pbLogarithmus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIntegral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbKurvendiskussion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbFvonXY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbFvonX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbFvonX As PictureBox
    Friend WithEvents pbFvonXY As PictureBox
    Friend WithEvents pbKurvendiskussion As PictureBox
    Friend WithEvents pbIntegral As PictureBox
    Friend WithEvents pbLogarithmus As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ToolTip As ToolTip
    Friend WithEvents Label6 As Label
End Class
