' Runs the parameter keypad and the function store of the integral form. The sign, comma and angle
' buttons act on the field whose radio button is checked: rbA to rbG go to txtPA to txtPG, rbX to
' txtX, rbOG to txtX1 and rbUG to txtX0. Each clear button empties one fixed field. Named formulas
' are kept in rows 0 to 300 of arrFKT, with the name in column 0 and the formula in column 1, and
' every loop here stops at the first empty row. After each store or delete, the combo box is
' rebuilt as "number|name" and the whole array is rewritten to Functions.txt beside the program,
' while picking an entry copies its formula back into txtF.
Partial Public Class frmIntegral
    Inherits System.Windows.Forms.Form

#Region "Buttons Params"
    ''' <summary>
    ''' Toggles the sign of the selected field: "" becomes "-", "-" becomes "" again, and a number
    ''' is negated, so "2,5" turns into "-2,5" and back.
    ''' </summary>
    Private Sub btPM_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPM.Click
        ' Text that cannot be read as a number, such as a lone comma, stays as it is.
        On Error Resume Next

        If rbA.Checked Then
            If txtPA.Text = "" Then
                txtPA.Text = "-"
            ElseIf txtPA.Text = "-" Then
                txtPA.Text = ""
            Else
                ' The negated Double is written back as text, so the field shows the number's own
                ' formatting rather than the typed characters; "3,0" comes back as "-3".
                txtPA.Text = -1 * CDbl(txtPA.Text)
            End If
        End If
        If rbB.Checked Then
            If txtPB.Text = "" Then
                txtPB.Text = "-"
            ElseIf txtPB.Text = "-" Then
                txtPB.Text = ""
            Else
                txtPB.Text = -1 * CDbl(txtPB.Text)
            End If
        End If
        If rbC.Checked Then
            If txtPC.Text = "" Then
                txtPC.Text = "-"
            ElseIf txtPC.Text = "-" Then
                txtPC.Text = ""
            Else
                txtPC.Text = -1 * CDbl(txtPC.Text)
            End If
        End If
        If rbD.Checked Then
            If txtPD.Text = "" Then
                txtPD.Text = "-"
            ElseIf txtPD.Text = "-" Then
                txtPD.Text = ""
            Else
                txtPD.Text = -1 * CDbl(txtPD.Text)
            End If
        End If
        If rbF.Checked Then
            If txtPF.Text = "" Then
                txtPF.Text = "-"
            ElseIf txtPF.Text = "-" Then
                txtPF.Text = ""
            Else
                txtPF.Text = -1 * CDbl(txtPF.Text)
            End If
        End If
        If rbG.Checked Then
            If txtPG.Text = "" Then
                txtPG.Text = "-"
            ElseIf txtPG.Text = "-" Then
                txtPG.Text = ""
            Else
                txtPG.Text = -1 * CDbl(txtPG.Text)
            End If
        End If
        If rbX.Checked Then
            If txtX.Text = "" Then
                txtX.Text = "-"
            ElseIf txtX.Text = "-" Then
                txtX.Text = ""
            Else
                txtX.Text = -1 * CDbl(txtX.Text)
            End If
        End If
        If rbOG.Checked Then
            If txtX1.Text = "" Then
                txtX1.Text = "-"
            ElseIf txtX1.Text = "-" Then
                txtX1.Text = ""
            Else
                txtX1.Text = -1 * CDbl(txtX1.Text)
            End If
        End If
        If rbUG.Checked Then
            If txtX0.Text = "" Then
                txtX0.Text = "-"
            ElseIf txtX0.Text = "-" Then
                txtX0.Text = ""
            Else
                txtX0.Text = -1 * CDbl(txtX0.Text)
            End If
        End If


    End Sub
    Private Sub btR2G_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btR2G.Click

        ' Radians to degrees: value * 180 / π, so 3,14159… becomes about 180. Empty fields and a
        ' lone "-" are skipped because CDbl cannot convert them.
        If rbA.Checked And txtPA.Text <> "" And txtPA.Text <> "-" Then txtPA.Text = CDbl(txtPA.Text) * 180 / Math.PI
        If rbB.Checked And txtPB.Text <> "" And txtPB.Text <> "-" Then txtPB.Text = CDbl(txtPB.Text) * 180 / Math.PI
        If rbC.Checked And txtPC.Text <> "" And txtPC.Text <> "-" Then txtPC.Text = CDbl(txtPC.Text) * 180 / Math.PI
        If rbD.Checked And txtPD.Text <> "" And txtPD.Text <> "-" Then txtPD.Text = CDbl(txtPD.Text) * 180 / Math.PI
        If rbF.Checked And txtPF.Text <> "" And txtPF.Text <> "-" Then txtPF.Text = CDbl(txtPF.Text) * 180 / Math.PI
        If rbG.Checked And txtPG.Text <> "" And txtPG.Text <> "-" Then txtPG.Text = CDbl(txtPG.Text) * 180 / Math.PI
        If rbX.Checked And txtX.Text <> "" And txtX.Text <> "-" Then txtX.Text = CDbl(txtX.Text) * 180 / Math.PI
        If rbOG.Checked And txtX1.Text <> "" And txtX1.Text <> "-" Then txtX1.Text = CDbl(txtX1.Text) * 180 / Math.PI
        If rbUG.Checked And txtX0.Text <> "" And txtX0.Text <> "-" Then txtX0.Text = CDbl(txtX0.Text) * 180 / Math.PI

    End Sub
    ''' <summary>
    ''' Degrees to radians, the inverse of btR2G: value * π / 180, so 180 becomes about 3,14159;
    ''' empty fields and a lone "-" are skipped the same way.
    ''' </summary>
    Private Sub btG2R_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btG2R.Click

        If rbA.Checked And txtPA.Text <> "" And txtPA.Text <> "-" Then txtPA.Text = CDbl(txtPA.Text) * Math.PI / 180
        If rbB.Checked And txtPB.Text <> "" And txtPB.Text <> "-" Then txtPB.Text = CDbl(txtPB.Text) * Math.PI / 180
        If rbC.Checked And txtPC.Text <> "" And txtPC.Text <> "-" Then txtPC.Text = CDbl(txtPC.Text) * Math.PI / 180
        If rbD.Checked And txtPD.Text <> "" And txtPD.Text <> "-" Then txtPD.Text = CDbl(txtPD.Text) * Math.PI / 180
        If rbF.Checked And txtPF.Text <> "" And txtPF.Text <> "-" Then txtPF.Text = CDbl(txtPF.Text) * Math.PI / 180
        If rbG.Checked And txtPG.Text <> "" And txtPG.Text <> "-" Then txtPG.Text = CDbl(txtPG.Text) * Math.PI / 180
        If rbX.Checked And txtX.Text <> "" And txtX.Text <> "-" Then txtX.Text = CDbl(txtX.Text) * Math.PI / 180
        If rbOG.Checked And txtX1.Text <> "" And txtX1.Text <> "-" Then txtX1.Text = CDbl(txtX1.Text) * Math.PI / 180
        If rbUG.Checked And txtX0.Text <> "" And txtX0.Text <> "-" Then txtX0.Text = CDbl(txtX0.Text) * Math.PI / 180

    End Sub

    ''' <summary>
    ''' Appends the decimal comma to the selected field, giving "0," for an empty field, "-0," after
    ''' a lone minus and "12," after "12".
    ''' </summary>
    Private Sub btKomKom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btKomKom.Click

        If rbA.Checked Then
            ' A comma already present ends the whole handler at once, so a field never gets a
            ' second one.
            If InStr(txtPA.Text, ",") > 0 Then Exit Sub
            If txtPA.Text = "" Then
                txtPA.Text = "0,"
            ElseIf txtPA.Text = "-" Then
                txtPA.Text = "-0,"
            Else
                txtPA.Text = txtPA.Text & ","
            End If
        End If
        If rbB.Checked Then
            If InStr(txtPB.Text, ",") > 0 Then Exit Sub
            If txtPB.Text = "" Then
                txtPB.Text = "0,"
            ElseIf txtPB.Text = "-" Then
                txtPB.Text = "-0,"
            Else
                txtPB.Text = txtPB.Text & ","
            End If
        End If
        If rbC.Checked Then
            If InStr(txtPC.Text, ",") > 0 Then Exit Sub
            If txtPC.Text = "" Then
                txtPC.Text = "0,"
            ElseIf txtPC.Text = "-" Then
                txtPC.Text = "-0,"
            Else
                txtPC.Text = txtPC.Text & ","
            End If
        End If
        If rbD.Checked Then
            If InStr(txtPD.Text, ",") > 0 Then Exit Sub
            If txtPD.Text = "" Then
                txtPD.Text = "0,"
            ElseIf txtPD.Text = "-" Then
                txtPD.Text = "-0,"
            Else
                txtPD.Text = txtPD.Text & ","
            End If
        End If
        If rbF.Checked Then
            If InStr(txtPF.Text, ",") > 0 Then Exit Sub
            If txtPF.Text = "" Then
                txtPF.Text = "0,"
            ElseIf txtPF.Text = "-" Then
                txtPF.Text = "-0,"
            Else
                txtPF.Text = txtPF.Text & ","
            End If
        End If
        If rbG.Checked Then
            If InStr(txtPG.Text, ",") > 0 Then Exit Sub
            If txtPG.Text = "" Then
                txtPG.Text = "0,"
            ElseIf txtPG.Text = "-" Then
                txtPG.Text = "-0,"
            Else
                txtPG.Text = txtPG.Text & ","
            End If
        End If
        If rbX.Checked Then
            If InStr(txtX.Text, ",") > 0 Then Exit Sub
            If txtX.Text = "" Then
                txtX.Text = "0,"
            ElseIf txtX.Text = "-" Then
                txtX.Text = "-0,"
            Else
                txtX.Text = txtX.Text & ","
            End If
        End If
        If rbOG.Checked Then
            If InStr(txtX1.Text, ",") > 0 Then Exit Sub
            If txtX1.Text = "" Then
                txtX1.Text = "0,"
            ElseIf txtX1.Text = "-" Then
                txtX1.Text = "-0,"
            Else
                txtX1.Text = txtX1.Text & ","
            End If
        End If
        If rbUG.Checked Then
            If InStr(txtX0.Text, ",") > 0 Then Exit Sub
            If txtX0.Text = "" Then
                txtX0.Text = "0,"
            ElseIf txtX0.Text = "-" Then
                txtX0.Text = "-0,"
            Else
                txtX0.Text = txtX0.Text & ","
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each clear button empties its own field whatever radio button is checked; btCOG pairs with
    ''' txtX1 and btCUG with txtX0, matching rbOG and rbUG.
    ''' </summary>
    Private Sub btCA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCA.Click

        txtPA.Text = ""

    End Sub
    Private Sub btCB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCB.Click

        txtPB.Text = ""

    End Sub
    Private Sub btCC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCC.Click

        txtPC.Text = ""

    End Sub
    Private Sub btCD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCD.Click

        txtPD.Text = ""

    End Sub
    Private Sub btCF_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCF.Click

        txtPF.Text = ""

    End Sub
    Private Sub btCG_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCG.Click

        txtPG.Text = ""

    End Sub
    Private Sub btCx_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCX.Click

        txtX.Text = ""

    End Sub
    Private Sub btCOG_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCOG.Click

        txtX1.Text = ""

    End Sub
    Private Sub btCUG_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCUG.Click

        txtX0.Text = ""

    End Sub

#End Region


  ''' <summary>
  ''' Saves the formula in txtF under a name typed by the user, in the first free row of arrFKT.
  ''' </summary>
  Private Sub btFKTStore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btFKTStore.Click

    ' Any runtime error in this handler is reported and closes the form.
    On Error GoTo Fehler
    Dim text As String, TextBoxValue As String
    Dim i As Integer = 0

    ' An empty formula is not stored, and no name is asked for.
    If txtF.Text = "" Then Exit Sub

    ' InputBox returns an empty string on Cancel, and in that case nothing is stored.
    TextBoxValue = InputBox("Bitte geben Sie einen Namen für die Funktion ein.", "Funktion speichern")
    If TextBoxValue = "" Then Exit Sub

    i = 0
    ' Scans rows 0 to 300 for the first row without a name; if all 301 rows are taken, the loop
    ' ends at i = 301 without storing, and the list and file are still rebuilt below.
    Do
      If arrFKT(i, 0) Is Nothing Then
        arrFKT(i, 0) = TextBoxValue
        arrFKT(i, 1) = txtF.Text
        Exit Do
      Else
        i = i + 1
      End If
    Loop Until i > 300

    ' Item numbers are row + 1, so row 0 shows as "1|name"; cbFunktionen_SelectedIndexChanged
    ' parses this number back into the row.
    cbFunktionen.Items.Clear()

    i = 0
    Do
      If arrFKT(i, 0) Is Nothing Then
        Exit Do
      Else
        cbFunktionen.Items.Add(i + 1 & "|" & arrFKT(i, 0))
        i = i + 1
      End If
    Loop Until i > 300

    Dim fname = My.Application.Info.DirectoryPath & "\Functions.txt"

    i = 0
    ' A StreamWriter opened with only a path overwrites the file, so it always holds the current
    ' list, one "name|formula" line per row up to the first row without a name.
    Using sw As New IO.StreamWriter(fname)
      Do
        If arrFKT(i, 0) Is Nothing Then
          Exit Do
        Else
          text = arrFKT(i, 0) & "|" & arrFKT(i, 1)
          sw.WriteLine(text)
          i += 1
        End If
      Loop

      sw.Close()
    End Using

    Exit Sub

Fehler:

    MsgBox("Fehler beim Speichern der Funktionen" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
    ' After the message, the form itself is closed, not only the handler.
    Close()

  End Sub

  ''' <summary>
  ''' Loads the formula of the chosen entry. For "3|Sinus", InStr gives pos = 2, Mid yields "3" and
  ''' index = 2, so txtF receives arrFKT(2, 1); only the first bar counts, so a name containing "|"
  ''' still resolves.
  ''' </summary>
  Private Sub cbFunktionen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFunktionen.SelectedIndexChanged

    Dim pos As Integer, index As Integer
    Dim cbtext As String

    cbtext = cbFunktionen.Text

    ' An empty combo text has no number to parse and leaves txtF unchanged.
    If cbtext <> "" Then

      pos = InStr(1, cbtext, "|")
      index = CInt(Mid(cbtext, 1, pos - 1)) - 1
      txtF.Text = arrFKT(index, 1)

    End If

  End Sub

  ''' <summary>
  ''' Deletes the selected entry after confirmation, closes the gap in arrFKT and rewrites the list
  ''' and the file.
  ''' </summary>
  Private Sub btCFKTStore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCFKTStore.Click

    ' As in storing, any error here is reported and closes the form.
    On Error GoTo Fehler
    Dim i As Integer
    Dim index As Integer

    If cbFunktionen.Text = "" Then Exit Sub

    ' Items are added in row order starting at row 0, so an item's position in the list equals its
    ' row in arrFKT.
    index = cbFunktionen.Items.IndexOf(cbFunktionen.Text)
    ' The prompt shows the formula of that row, not its name.
    i = MsgBox("Wollen Sie wirklich die Funktion " & arrFKT(index, 1) & " löschen?", MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel, "Funktion löschen")
    If i = vbCancel Then Exit Sub

    ' Later rows move up by one. With rows 0 to 4 filled and index 2, rows 2 and 3 take the old
    ' rows 3 and 4, and row 4 takes the empty row 5, so the list shrinks to four entries.
    For i = index To 299
      arrFKT(i, 0) = arrFKT(i + 1, 0)
      arrFKT(i, 1) = arrFKT(i + 1, 1)
    Next
    ' Row 300 has no row after it to copy from, so it is set to an empty string.
    arrFKT(300, 0) = ""
    arrFKT(300, 1) = ""

    cbFunktionen.Items.Clear()

    ' The list is rebuilt the same way as after storing, so the numbers shown after the deleted
    ' entry drop by one.
    i = 0
    Do
      If arrFKT(i, 0) Is Nothing Then
        Exit Do
      Else
        cbFunktionen.Items.Add(i + 1 & "|" & arrFKT(i, 0))
        i = i + 1
      End If
    Loop Until i > 300

    ' The deleted entry can no longer be shown, so the selection and the formula field are
    ' emptied.
    cbFunktionen.Text = ""
    txtF.Text = ""

    Dim fname = My.Application.Info.DirectoryPath & "\Functions.txt"

    i = 0
    Dim text As String
    Using sw As New IO.StreamWriter(fname)
      Do
        ' Here the loop stops at the first row whose formula column is Nothing.
        If arrFKT(i, 1) Is Nothing Then
          Exit Do
        Else
          text = arrFKT(i, 0) & "|" & arrFKT(i, 1)
          sw.WriteLine(text)
          i += 1
        End If
      Loop

      sw.Close()
    End Using

    Exit Sub

Fehler:

    MsgBox("Fehler beim Speichern der Funktionen" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
    Close()

  End Sub

  ''' <summary>
  ''' Both help buttons open the same help form through its default instance.
  ''' </summary>
  Private Sub btHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHelp.Click, btHilfe.Click

    frmHelpIntegral.Show()

  End Sub

  Private Sub txtPA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPA.KeyPress

    Dim keyascii As Integer

    If e.KeyChar = vbBack Then Exit Sub 'Löschtaste erlauben

    ' Any other key goes through InputZahlenUndKomma together with the field's current text, and
    ' the character for the returned code replaces the typed one.
    keyascii = Asc(e.KeyChar)
    keyascii = InputZahlenUndKomma(keyascii, txtPA.Text)
    e.KeyChar = Chr(keyascii)

  End Sub

  '#################
  Private Sub txtPB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPB.KeyPress

    Dim keyascii As Integer

    If e.KeyChar = vbBack Then Exit Sub 'Löschtaste erlauben

    keyascii = Asc(e.KeyChar)
    ' Same filtering as txtPA, checked against txtPB's own text.
    keyascii = InputZahlenUndKomma(keyascii, txtPB.Text)
    e.KeyChar = Chr(keyascii)

  End Sub

  '#################
  Private Sub txtPC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPC.KeyPress

    Dim keyascii As Integer

    If e.KeyChar = vbBack Then Exit Sub 'Löschtaste erlauben

    keyascii = Asc(e.KeyChar)
    ' Each parameter field passes its own text, so the result for a key depends only on that
    ' field's content.
    keyascii = InputZahlenUndKomma(keyascii, txtPC.Text)
    e.KeyChar = Chr(keyascii)

  End Sub

  '#################
  Private Sub txtPD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPD.KeyPress

    Dim keyascii As Integer

    If e.KeyChar = vbBack Then Exit Sub 'Löschtaste erlauben

    keyascii = Asc(e.KeyChar)
    keyascii = InputZahlenUndKomma(keyascii, txtPD.Text)
    e.KeyChar = Chr(keyascii)

  End Sub

  '#################
  Private Sub txtPF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPF.KeyPress

    Dim keyascii As Integer

    If e.KeyChar = vbBack Then Exit Sub 'Löschtaste erlauben

    keyascii = Asc(e.KeyChar)
    keyascii = InputZahlenUndKomma(keyascii, txtPF.Text)
    e.KeyChar = Chr(keyascii)

  End Sub

  '#################
  Private Sub txtPG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPG.KeyPress

    Dim keyascii As Integer

    If e.KeyChar = vbBack Then Exit Sub 'Löschtaste erlauben

    keyascii = Asc(e.KeyChar)
    keyascii = InputZahlenUndKomma(keyascii, txtPG.Text)
    e.KeyChar = Chr(keyascii)

  End Sub

  '#################
  Private Sub txtX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtX.KeyPress

    Dim keyascii As Integer

    If e.KeyChar = vbBack Then Exit Sub 'Löschtaste erlauben

    keyascii = Asc(e.KeyChar)
    ' The x field uses the same filter as the parameters.
    keyascii = InputZahlenUndKomma(keyascii, txtX.Text)
    e.KeyChar = Chr(keyascii)

  End Sub

  ''' <summary>
  ''' The limit fields txtX0 and txtX1 are filtered exactly like the parameters.
  ''' </summary>
  Private Sub txtX0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtX0.KeyPress

    Dim keyascii As Integer

    If e.KeyChar = vbBack Then Exit Sub 'Löschtaste erlauben

    keyascii = Asc(e.KeyChar)
    keyascii = InputZahlenUndKomma(keyascii, txtX0.Text)
    e.KeyChar = Chr(keyascii)

  End Sub

  Private Sub txtX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtX1.KeyPress

    Dim keyascii As Integer

    If e.KeyChar = vbBack Then Exit Sub 'Löschtaste erlauben

    keyascii = Asc(e.KeyChar)
    keyascii = InputZahlenUndKomma(keyascii, txtX1.Text)
    e.KeyChar = Chr(keyascii)

  End Sub

  ''' <summary>
  ''' Double-clicking the integral result copies it into txtF, replacing the formula there.
  ''' </summary>
  Private Sub txtErgebnisIntegral_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtErgebnisIntegral.DoubleClick

    txtF.Text = txtErgebnisIntegral.Text
    ' The selection starts after the last character, which leaves the caret at the end of the
    ' copied text.
    txtF.Select(Len(txtF.Text), 1)

  End Sub

  ''' <summary>
  ''' Double-clicking the result label copies its text into txtX.
  ''' </summary>
  Private Sub lblErgebnis_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblErgebnis.DoubleClick

    txtX.Text = lblErgebnis.Text
    ' As above, the caret is placed after the last character of txtX.
    txtX.Select(Len(txtX.Text), 1)

  End Sub

End Class
