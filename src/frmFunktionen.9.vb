' Handles the editing buttons, formula storage and key filters of the function calculator form.
' The sign, comma and radian/degree buttons act on every parameter box (A, B, C, D, F, G and X)
' whose option button is checked. They read and write the box text directly and rely on Visual
' Basic's implicit string-to-number conversion, which follows the current culture. Named formulas
' from box F are kept in the shared two-column array modMain.arrFKT, with the name in column 0 and
' the formula in column 1. Storing and deleting change that array, rebuild the combo box as
' "number|name" entries and rewrite Functions.txt. Choosing an entry turns that number back into
' an array index.
Imports System.Math
Imports System.IO

Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles the sign of each checked box. An empty box becomes "-" so that a negative number can
    ''' be typed next, and a lone "-" becomes empty again. Any other text is multiplied by -1, so
    ''' "-3" becomes "3".
    ''' </summary>
    Private Sub btPM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPM.Click
        ' Text that cannot be read as a number, such as a lone comma, stays as it is.
        On Error Resume Next
        If rbA.Checked = True Then
            ' The empty and "-" cases come first because neither can be converted to a number for
            ' the multiplication below.
            If txtPA.Text = "" Then
                txtPA.Text = "-"
            ElseIf txtPA.Text = "-" Then
                txtPA.Text = ""
            Else
                ' The product is a Double written back as text, so the formatting is normalised;
                ' for example "-0,50" becomes "0,5" under a comma-decimal culture.
                txtPA.Text = -1 * txtPA.Text
            End If
        End If

        If rbB.Checked = True Then
            If txtPB.Text = "" Then
                txtPB.Text = "-"
            ElseIf txtPB.Text = "-" Then
                txtPB.Text = ""
            Else
                txtPB.Text = -1 * txtPB.Text
            End If
        End If

        If rbC.Checked = True Then
            If txtPC.Text = "" Then
                txtPC.Text = "-"
            ElseIf txtPC.Text = "-" Then
                txtPC.Text = ""
            Else
                txtPC.Text = -1 * txtPC.Text
            End If
        End If

        If rbD.Checked = True Then
            If txtPD.Text = "" Then
                txtPD.Text = "-"
            ElseIf txtPD.Text = "-" Then
                txtPD.Text = ""
            Else
                txtPD.Text = -1 * txtPD.Text
            End If
        End If

        If rbF.Checked = True Then
            If txtPF.Text = "" Then
                txtPF.Text = "-"
            ElseIf txtPF.Text = "-" Then
                txtPF.Text = ""
            Else
                txtPF.Text = -1 * txtPF.Text
            End If
        End If

        If rbG.Checked = True Then
            If txtPG.Text = "" Then
                txtPG.Text = "-"
            ElseIf txtPG.Text = "-" Then
                txtPG.Text = ""
            Else
                txtPG.Text = -1 * txtPG.Text
            End If
        End If

        If rbX.Checked = True Then
            If txtX.Text = "" Then
                txtX.Text = "-"
            ElseIf txtX.Text = "-" Then
                txtX.Text = ""
            Else
                txtX.Text = -1 * txtX.Text
            End If
        End If

    End Sub

    ''' <summary>
    ''' Converts radians to degrees as degrees = radians * 180 / PI, so 1 becomes about 57,2958.
    ''' Empty boxes and a lone "-" are skipped because converting them to a number raises an error.
    ''' </summary>
    Private Sub btR2G_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btR2G.Click
        ' VB's And evaluates all three tests, but the conversion runs only in the Then part, so
        ' the text checks still guard it. The result keeps full Double precision; for example
        ' 3,14159 becomes about 179,99985.
        If rbA.Checked = True And txtPA.Text <> "" And txtPA.Text <> "-" Then txtPA.Text = txtPA.Text * 180 / PI
        If rbB.Checked = True And txtPB.Text <> "" And txtPB.Text <> "-" Then txtPB.Text = txtPB.Text * 180 / PI
        If rbC.Checked = True And txtPC.Text <> "" And txtPC.Text <> "-" Then txtPC.Text = txtPC.Text * 180 / PI
        If rbD.Checked = True And txtPD.Text <> "" And txtPD.Text <> "-" Then txtPD.Text = txtPD.Text * 180 / PI
        If rbF.Checked = True And txtPF.Text <> "" And txtPF.Text <> "-" Then txtPF.Text = txtPF.Text * 180 / PI
        If rbG.Checked = True And txtPG.Text <> "" And txtPG.Text <> "-" Then txtPG.Text = txtPG.Text * 180 / PI
        If rbX.Checked = True And txtX.Text <> "" And txtX.Text <> "-" Then txtX.Text = txtX.Text * 180 / PI
    End Sub

    ''' <summary>
    ''' Converts degrees to radians as radians = degrees * PI / 180, so 90 becomes about 1,5708.
    ''' Empty boxes and a lone "-" are skipped for the same reason.
    ''' </summary>
    Private Sub btG2R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btG2R.Click
        ' Only "" and "-" are excluded. This handler has no On Error statement, so any other text
        ' that reaches the multiplication must convert to a number.
        If rbA.Checked = True And txtPA.Text <> "" And txtPA.Text <> "-" Then txtPA.Text = txtPA.Text * PI / 180
        If rbB.Checked = True And txtPB.Text <> "" And txtPB.Text <> "-" Then txtPB.Text = txtPB.Text * PI / 180
        If rbC.Checked = True And txtPC.Text <> "" And txtPC.Text <> "-" Then txtPC.Text = txtPC.Text * PI / 180
        If rbD.Checked = True And txtPD.Text <> "" And txtPD.Text <> "-" Then txtPD.Text = txtPD.Text * PI / 180
        If rbF.Checked = True And txtPF.Text <> "" And txtPF.Text <> "-" Then txtPF.Text = txtPF.Text * PI / 180
        If rbG.Checked = True And txtPG.Text <> "" And txtPG.Text <> "-" Then txtPG.Text = txtPG.Text * PI / 180
        If rbX.Checked = True And txtX.Text <> "" And txtX.Text <> "-" Then txtX.Text = txtX.Text * PI / 180
    End Sub

    ''' <summary>
    ''' Appends a decimal comma to each checked box that has none yet. An empty box becomes "0," and
    ''' a lone "-" becomes "-0,", so the text still starts like a number.
    ''' </summary>
    Private Sub btKomKom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btKomKom.Click
        If rbA.Checked = True Then
            ' A box that already holds a comma ends the whole handler at once, so boxes tested
            ' after it are left unchanged even if they are checked.
            If InStr(txtPA.Text, ",") > 0 Then Exit Sub
            If txtPA.Text = "" Then
                txtPA.Text = "0,"
            ElseIf txtPA.Text = "-" Then
                txtPA.Text = "-0,"
            Else
                txtPA.Text = txtPA.Text & ","
            End If
        End If

        If rbB.Checked = True Then
            If InStr(txtPB.Text, ",") > 0 Then Exit Sub
            If txtPB.Text = "" Then
                txtPB.Text = "0,"
            ElseIf txtPB.Text = "-" Then
                txtPB.Text = "-0,"
            Else
                txtPB.Text = txtPB.Text & ","
            End If
        End If

        If rbC.Checked = True Then
            If InStr(txtPC.Text, ",") > 0 Then Exit Sub
            If txtPC.Text = "" Then
                txtPC.Text = "0,"
            ElseIf txtPC.Text = "-" Then
                txtPC.Text = "-0,"
            Else
                txtPC.Text = txtPC.Text & ","
            End If
        End If

        If rbD.Checked = True Then
            If InStr(txtPD.Text, ",") > 0 Then Exit Sub
            If txtPD.Text = "" Then
                txtPD.Text = "0,"
            ElseIf txtPD.Text = "-" Then
                txtPD.Text = "-0,"
            Else
                txtPD.Text = txtPD.Text & ","
            End If
        End If

        If rbF.Checked = True Then
            If InStr(txtPF.Text, ",") > 0 Then Exit Sub
            If txtPF.Text = "" Then
                txtPF.Text = "0,"
            ElseIf txtPF.Text = "-" Then
                txtPF.Text = "-0,"
            Else
                txtPF.Text = txtPF.Text & ","
            End If
        End If

        If rbG.Checked = True Then
            If InStr(txtPG.Text, ",") > 0 Then Exit Sub
            If txtPG.Text = "" Then
                txtPG.Text = "0,"
            ElseIf txtPG.Text = "-" Then
                txtPG.Text = "-0,"
            Else
                txtPG.Text = txtPG.Text & ","
            End If
        End If

        If rbX.Checked = True Then
            If InStr(txtX.Text, ",") > 0 Then Exit Sub
            If txtX.Text = "" Then
                txtX.Text = "0,"
            ElseIf txtX.Text = "-" Then
                txtX.Text = "-0,"
            Else
                txtX.Text = txtX.Text & ","
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each clear button empties only its own box, whichever option button is checked.
    ''' </summary>
    Private Sub btCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCA.Click
        txtPA.Text = ""
    End Sub

    Private Sub btCB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCB.Click
        txtPB.Text = ""
    End Sub

    Private Sub btCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCC.Click
        txtPC.Text = ""
    End Sub

    Private Sub btCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCD.Click
        txtPD.Text = ""
    End Sub

    Private Sub btCF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF.Click
        txtPF.Text = ""
    End Sub

    Private Sub btCG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCG.Click
        txtPG.Text = ""
    End Sub

    Private Sub btCx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCX.Click
        txtX.Text = ""
    End Sub

    ''' <summary>
    ''' Stores the formula from F under a name in the first free slot of modMain.arrFKT, refills the
    ''' list and rewrites Functions.txt. Any error is reported and closes the form.
    ''' </summary>
    Private Sub btFKTStore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFKTStore.Click

        On Error GoTo Fehler

        ' One counter serves three passes in turn: finding a free slot, listing the entries and
        ' writing the file. It is reset to 0 before each pass.
        Dim iFKT As Integer = 0
        Dim strName As String
        Dim strPath As String

        If txtF.Text = "" Then Exit Sub

        strName = InputBox("Bitte geben Sie einen Namen für die Funktion ein.", "Funktion speichern")
        ' InputBox also returns an empty string when Cancel is pressed, so cancelling stores
        ' nothing.
        If strName = "" Then Exit Sub

        iFKT = 0
        Do
            ' Slots 0 to 300 are scanned for the first one whose name is Nothing, and the name and
            ' formula go there. If all 301 slots are taken, the loop ends without storing, and the
            ' list and file are still rebuilt.
            If modMain.arrFKT(iFKT, 0) Is Nothing Then
                modMain.arrFKT(iFKT, 0) = strName
                modMain.arrFKT(iFKT, 1) = txtF.Text
                Exit Do
            End If
            iFKT += 1
        Loop Until iFKT > 300

        'Danach den Bereich neu füllen:
        cbFunktionen.Items.Clear()
        ' Entries are listed from slot 0 up to the first empty name and numbered from 1; slot 0
        ' named "Sinus" shows as "1|Sinus". The selection handler subtracts 1 from this number to
        ' find the slot again.
        iFKT = 0
        Do
            If modMain.arrFKT(iFKT, 0) Is Nothing Then Exit Do
            cbFunktionen.Items.Add((iFKT + 1).ToString & "|" & modMain.arrFKT(iFKT, 0))
            iFKT += 1
        Loop Until iFKT > 300

        ' StreamWriter with a path overwrites the file, so Functions.txt next to the executable is
        ' always rewritten in full from the array.
        strPath = My.Application.Info.DirectoryPath & "\Functions.txt"

        iFKT = 0
        Dim strInhalt As String
        Using objWriter As New System.IO.StreamWriter(strPath)
            Do
                If modMain.arrFKT(iFKT, 0) Is Nothing Then
                    Exit Do
                Else
                    ' Writes one "name|formula" line per slot until the first empty name, so the
                    ' file keeps the same order and numbering as the list.
                    strInhalt = arrFKT(iFKT, 0) & "|" & arrFKT(iFKT, 1)
                    objWriter.WriteLine(strInhalt)
                End If
                iFKT += 1
            Loop

            objWriter.Close()
        End Using

        Exit Sub

' Any failure jumps here, including one while writing the file. By then the array and the list may
' already hold the new formula even though the file was not updated.
Fehler:
        MsgBox("Fehler beim Speichern der Funktionen" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        Me.Close()

    End Sub

    Private Sub cbFunktionen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFunktionen.SelectedIndexChanged
        Dim strComboAuswahl As String
        Dim arrFKTNr, intPos As Integer

        strComboAuswahl = cbFunktionen.Text

        ' The entry text has the form "number|name". The number before the first "|", minus one,
        ' is the array slot; "3|Parabel" yields slot 2, whose formula column is copied into F.
        If strComboAuswahl = "" Then Exit Sub

        'Die Position des "|" abholen
        intPos = InStr(1, strComboAuswahl, "|")

        'Die Nummer in der ComboBox vor dem | herausholen und daraus die Position der Funktion im Array berechnen
        arrFKTNr = CInt(Mid(strComboAuswahl, 1, intPos - 1)) - 1

        'Die Funktion in das Feld F tun
        txtF.Text = arrFKT(arrFKTNr, 1)

    End Sub

    ''' <summary>
    ''' Deletes the selected formula, closes the gap in the array, then refills the list and
    ''' rewrites Functions.txt. Any error is reported and closes the form.
    ''' </summary>
    Private Sub btCFKTStore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCFKTStore.Click

        On Error GoTo Fehler

        Dim arrFunk As Integer
        Dim i As Integer
        Dim Antwort As Integer
        Dim Pfad As String

        If cbFunktionen.Text = "" Then Exit Sub

        ' The slot is the position of the current text among the list items. Because the list
        ' holds the slots in order from 0, that position equals the array index.
        arrFunk = cbFunktionen.Items.IndexOf(cbFunktionen.Text)

        ' The confirmation quotes the formula from column 1 rather than the name. Only Cancel
        ' stops the deletion.
        Antwort = MsgBox("Wollen Sie wirklich die Funktion " & CStr(arrFKT(arrFunk, 1)) & " löschen?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, "Funktion löschen")

        If Antwort = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        'Löschen der aktuellen Funktion
        For i = arrFunk To 299 Step 1
            ' Each later slot, from the deleted one up to 299, moves down by one so that the
            ' filled slots stay contiguous from 0. Deleting slot 1 of three moves slot 2 to slot 1
            ' and copies the empty slot 3 onto slot 2.
            arrFKT(i, 0) = arrFKT(i + 1, 0)
            arrFKT(i, 1) = arrFKT(i + 1, 1)
        Next

        ' Slot 300 has no successor to copy from, so it is set to empty text instead.
        arrFKT(300, 0) = ""
        arrFKT(300, 1) = ""

        ' Neubefüllung der ComboBox
        cbFunktionen.Items.Clear()
        ' The list is rebuilt the same way as after storing, so every entry after the deleted one
        ' is numbered one lower.
        i = 0
        Do
            If arrFKT(i, 0) Is Nothing Then Exit Do
            cbFunktionen.Items.Add((i + 1).ToString & "|" & arrFKT(i, 0))
            i += 1
        Loop Until i > 300

        ' Neubeschreibung der Datei im textfile
        cbFunktionen.Text = ""
        ' The combo text and the formula box are emptied so the deleted entry is no longer shown.
        txtF.Text = ""

        Pfad = My.Application.Info.DirectoryPath & "\Functions.txt"

        i = 0

        Dim strInhalt As String
        Using objWriter As New System.IO.StreamWriter(Pfad)
            Do
                ' Unlike the store handler, this loop stops at the first slot whose formula
                ' column, not its name, is Nothing.
                If arrFKT(i, 1) Is Nothing Then
                    Exit Do
                Else
                    strInhalt = arrFKT(i, 0) & "|" & arrFKT(i, 1)
                    objWriter.WriteLine(strInhalt)
                End If
                i += 1
            Loop

            objWriter.Close()
        End Using

        Exit Sub

' Errors from the file write land here after the array and the list have already changed, so the
' file can lag behind them.
Fehler:
        MsgBox("Fehler beim Speichern der Funktionen" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Both help buttons open the same help window.
    ''' </summary>
    Private Sub btHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHelp.Click, btHilfe.Click
        frmHelpFunktionen.Show()
    End Sub

    Private Sub txtPA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPA.KeyPress
        ' Backspace passes through untouched so that deleting always works. Any other key code
        ' goes, together with the current text, to modMain.InputZahlenUndKomma, and the code it
        ' returns replaces the typed character.
        If e.KeyChar = vbBack Then
            Exit Sub
        End If

        Dim lngKey As Integer

        lngKey = Asc(e.KeyChar)

        lngKey = Funktionen.modMain.InputZahlenUndKomma(lngKey, txtPA.Text)

        e.KeyChar = Chr(lngKey)
    End Sub

    ''' <summary>
    ''' Boxes B, C, D, F and G use the same filter as A. Box X has no key filter in this form and is
    ''' also filled from the result label.
    ''' </summary>
    Private Sub txtPB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPB.KeyPress
        If e.KeyChar = vbBack Then
            Exit Sub
        End If

        Dim lngKey As Integer

        lngKey = Asc(e.KeyChar)

        lngKey = Funktionen.modMain.InputZahlenUndKomma(lngKey, txtPB.Text)

        e.KeyChar = Chr(lngKey)
    End Sub

    Private Sub txtPC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPC.KeyPress
        If e.KeyChar = vbBack Then
            Exit Sub
        End If

        Dim lngKey As Integer

        lngKey = Asc(e.KeyChar)

        lngKey = Funktionen.modMain.InputZahlenUndKomma(lngKey, txtPC.Text)

        e.KeyChar = Chr(lngKey)
    End Sub

    Private Sub txtPD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPD.KeyPress
        If e.KeyChar = vbBack Then
            Exit Sub
        End If

        Dim lngKey As Integer

        lngKey = Asc(e.KeyChar)

        lngKey = Funktionen.modMain.InputZahlenUndKomma(lngKey, txtPD.Text)

        e.KeyChar = Chr(lngKey)
    End Sub

    Private Sub txtPF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPF.KeyPress
        If e.KeyChar = vbBack Then
            Exit Sub
        End If

        Dim lngKey As Integer

        lngKey = Asc(e.KeyChar)

        lngKey = Funktionen.modMain.InputZahlenUndKomma(lngKey, txtPF.Text)

        e.KeyChar = Chr(lngKey)
    End Sub

    Private Sub txtPG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPG.KeyPress
        If e.KeyChar = vbBack Then
            Exit Sub
        End If

        Dim lngKey As Integer

        lngKey = Asc(e.KeyChar)

        lngKey = Funktionen.modMain.InputZahlenUndKomma(lngKey, txtPG.Text)

        e.KeyChar = Chr(lngKey)
    End Sub

    ''' <summary>
    ''' Every change of the result label is copied into box X, so the sign, comma and angle buttons
    ''' can then work on the result when X is checked.
    ''' </summary>
    Private Sub lblErgebnis_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblErgebnis.TextChanged
        txtX.Text = lblErgebnis.Text
    End Sub

End Class
