Partial Class frmLogarithmus
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtIX1 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblErgebnis As System.Windows.Forms.TextBox
    Friend WithEvents cbFunktionen As System.Windows.Forms.ComboBox
    Friend WithEvents btAlleZ As System.Windows.Forms.Button
    Friend WithEvents btCFkt As System.Windows.Forms.Button
    Friend WithEvents txtStrich As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtIntervall As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btPid6 As System.Windows.Forms.Button
    Friend WithEvents btVarB As System.Windows.Forms.Button
    Friend WithEvents btVarA As System.Windows.Forms.Button
    Friend WithEvents btVarD As System.Windows.Forms.Button
    Friend WithEvents btVarC As System.Windows.Forms.Button
    Friend WithEvents btVarG As System.Windows.Forms.Button
    Friend WithEvents btVarF As System.Windows.Forms.Button
    Friend WithEvents btGleich As System.Windows.Forms.Button
    Friend WithEvents btC As System.Windows.Forms.Button
    Friend WithEvents btCFKTStore As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtF As System.Windows.Forms.TextBox
    Friend WithEvents rbX As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents btCX As System.Windows.Forms.Button
    Friend WithEvents txtPF As System.Windows.Forms.TextBox
    Friend WithEvents btCF As System.Windows.Forms.Button
    Friend WithEvents txtPC As System.Windows.Forms.TextBox
    Friend WithEvents btCC As System.Windows.Forms.Button
    Friend WithEvents txtPA As System.Windows.Forms.TextBox
    Friend WithEvents btCA As System.Windows.Forms.Button
    Friend WithEvents txtPG As System.Windows.Forms.TextBox
    Friend WithEvents btCG As System.Windows.Forms.Button
    Friend WithEvents txtPD As System.Windows.Forms.TextBox
    Friend WithEvents btCD As System.Windows.Forms.Button
    Friend WithEvents txtPB As System.Windows.Forms.TextBox
    Friend WithEvents btR2G As System.Windows.Forms.Button
    Friend WithEvents btG2R As System.Windows.Forms.Button
    Friend WithEvents btPM As System.Windows.Forms.Button
    Friend WithEvents btCB As System.Windows.Forms.Button
    Friend WithEvents btFKTStore As System.Windows.Forms.Button
    Friend WithEvents btHilfe As System.Windows.Forms.Button
    Friend WithEvents btCF6 As System.Windows.Forms.Button
    Friend WithEvents btF6 As System.Windows.Forms.Button
    Friend WithEvents txtFKT6 As System.Windows.Forms.TextBox
    Friend WithEvents lblF6 As System.Windows.Forms.Label
    Friend WithEvents btCF5 As System.Windows.Forms.Button
    Friend WithEvents btF5 As System.Windows.Forms.Button
    Friend WithEvents txtFKT5 As System.Windows.Forms.TextBox
    Friend WithEvents lblF5 As System.Windows.Forms.Label
    Friend WithEvents btCF4 As System.Windows.Forms.Button
    Friend WithEvents btF4 As System.Windows.Forms.Button

End Class
