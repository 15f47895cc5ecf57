Partial Class frmParameter
    Inherits System.Windows.Forms.Form

    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents txtIX1 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btAlleZ As System.Windows.Forms.Button
    Friend WithEvents cbFunktionenP As System.Windows.Forms.ComboBox
    Friend WithEvents btCFkt As System.Windows.Forms.Button
    Friend WithEvents btCFKTp As System.Windows.Forms.Button
    Friend WithEvents txtF As System.Windows.Forms.TextBox
    Friend WithEvents txtPFp As System.Windows.Forms.TextBox
    Friend WithEvents btCF As System.Windows.Forms.Button
    Friend WithEvents txtPCp As System.Windows.Forms.TextBox
    Friend WithEvents btCC As System.Windows.Forms.Button
    Friend WithEvents txtPAp As System.Windows.Forms.TextBox
    Friend WithEvents btCA As System.Windows.Forms.Button
    Friend WithEvents txtPGp As System.Windows.Forms.TextBox
    Friend WithEvents btCG As System.Windows.Forms.Button
    Friend WithEvents txtPDp As System.Windows.Forms.TextBox
    Friend WithEvents btCD As System.Windows.Forms.Button
    Friend WithEvents txtPBp As System.Windows.Forms.TextBox
    Friend WithEvents btCB As System.Windows.Forms.Button
    Friend WithEvents cbSpeichernP As System.Windows.Forms.Button
    Friend WithEvents btPM As System.Windows.Forms.Button
    Friend WithEvents btCF6 As System.Windows.Forms.Button
    Friend WithEvents txtFkt3yp As System.Windows.Forms.TextBox
    Friend WithEvents btCF5 As System.Windows.Forms.Button
    Friend WithEvents btFKT3p As System.Windows.Forms.Button
    Friend WithEvents txtFkt3xp As System.Windows.Forms.TextBox
    Friend WithEvents lblF3p As System.Windows.Forms.Label
    Friend WithEvents btCF4 As System.Windows.Forms.Button
    Friend WithEvents txtFkt2yp As System.Windows.Forms.TextBox
    Friend WithEvents btCF3 As System.Windows.Forms.Button
    Friend WithEvents btFKT2p As System.Windows.Forms.Button
    Friend WithEvents txtFkt2xp As System.Windows.Forms.TextBox
    Friend WithEvents lblF2p As System.Windows.Forms.Label
    Friend WithEvents btCF2 As System.Windows.Forms.Button
    Friend WithEvents txtFkt1yp As System.Windows.Forms.TextBox
    Friend WithEvents btCF1 As System.Windows.Forms.Button
    Friend WithEvents btFKT1P As System.Windows.Forms.Button
    Friend WithEvents txtFkt1xp As System.Windows.Forms.TextBox
    Friend WithEvents lblF1p As System.Windows.Forms.Label
    Friend WithEvents lblBG As System.Windows.Forms.PictureBox
    Friend WithEvents txtYA As System.Windows.Forms.ComboBox
    Friend WithEvents txtXA As System.Windows.Forms.ComboBox
    Friend WithEvents btHilfslinien As System.Windows.Forms.Button
End Class
