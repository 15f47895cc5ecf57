Partial Class frmIntegral
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btCFkt As System.Windows.Forms.Button
    Friend WithEvents btCFKTStore As System.Windows.Forms.Button
    Friend WithEvents cbFunktionen As System.Windows.Forms.ComboBox
    Friend WithEvents lblErgebnis As System.Windows.Forms.TextBox
    Friend WithEvents txtF As System.Windows.Forms.TextBox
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
    Friend WithEvents btCB As System.Windows.Forms.Button
    Friend WithEvents btFKTStore As System.Windows.Forms.Button
    Friend WithEvents btHilfe As System.Windows.Forms.Button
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
    Friend WithEvents btPid6 As System.Windows.Forms.Button
    Friend WithEvents btVarB As System.Windows.Forms.Button
    Friend WithEvents btVarA As System.Windows.Forms.Button
    Friend WithEvents btVarD As System.Windows.Forms.Button
    Friend WithEvents btVarC As System.Windows.Forms.Button
    Friend WithEvents btVarG As System.Windows.Forms.Button
    Friend WithEvents btVarF As System.Windows.Forms.Button
    Friend WithEvents btGleich As System.Windows.Forms.Button
    Friend WithEvents btC As System.Windows.Forms.Button

End Class
