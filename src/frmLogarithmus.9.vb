Partial Public Class frmLogarithmus
    Inherits System.Windows.Forms.Form

    Private Sub txtPF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPF.KeyPress
        ' Nur Zahlen und Komma, oder Backspace in das Textfeld lassen

        If (e.KeyChar = vbBack) Then Exit Sub

        Dim Zeichen As Integer = Asc(e.KeyChar)

        ' The current field text is passed along with the key.
        Zeichen = InputZahlenUndKomma(Zeichen, txtPF.Text)    ' Funktion im Main-Modul !

        ' The character inserted is whatever code the helper returns, not necessarily the key
        ' pressed.
        e.KeyChar = Chr(Zeichen)

    End Sub

    ''' <summary>
    ''' Same filter as txtPF_KeyPress; change both handlers together.
    ''' </summary>
    Private Sub txtPG_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPG.KeyPress
        ' Nur Zahlen und Komma, oder Backspace in das Textfeld lassen

        If (e.KeyChar = vbBack) Then Exit Sub

        Dim Zeichen As Integer = Asc(e.KeyChar)

        Zeichen = InputZahlenUndKomma(Zeichen, txtPG.Text)    ' Funktion im Main-Modul !

        e.KeyChar = Chr(Zeichen)

    End Sub

    Private Sub lblBG_Click(sender As Object, e As EventArgs) Handles lblBG.Click

    End Sub
End Class
