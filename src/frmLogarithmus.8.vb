' Handles the controls of the logarithm form. A formula field txtF is built up through variable
' buttons, a backspace and a keystroke filter, and six slot fields txtFKT1 to txtFKT6 exchange
' formulas with it by double-click. The parameter fields for A, B, C, D, F, G and X are changed by
' sign, decimal-comma, clear and radian/degree buttons, which act on every field whose option
' button is checked. Named formulas live in the two-column array arrFKT, with the name in column 0
' and the formula in column 1, filled from row 0 with no gaps so that the first Nothing marks the
' end. Storing or deleting rebuilds cbFunktionen as "number|name" entries from that array and then
' rewrites FunctionsLog.txt from it, so the array, the list and the file stay in the same order.
Imports System.IO

Partial Public Class frmLogarithmus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SelectedText replaces the highlighted part of the formula with the variable token, or
    ''' inserts the token at the caret when nothing is selected; btVarG and btVarX below do the same
    ''' with (G) and (X).
    ''' </summary>
    Private Sub btVarF_Click(sender As Object, e As EventArgs) Handles btVarF.Click
        With txtF
            Dim i As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(F)"
            i = Len(.Text)
        End With
    End Sub
    Private Sub btVarG_Click(sender As Object, e As EventArgs) Handles btVarG.Click
        With txtF
            Dim i As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(G)"
            i = Len(.Text)
        End With
    End Sub
    Private Sub btVarX_Click(sender As Object, e As EventArgs) Handles btVarX.Click
        With txtF
            Dim i As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(X)"
            i = Len(.Text)
        End With
    End Sub
    Private Sub btBS_Click(sender As Object, e As EventArgs) Handles btBS.Click
        ' Always drops the last character wherever the caret is, for example "(F)+2" becomes
        ' "(F)+"; the empty check keeps the length passed to Mid from becoming -1.
        If txtF.Text <> "" Then txtF.Text = Mid(txtF.Text, 1, Len(txtF.Text) - 1)
        ' Puts the caret at the end so that the next button or keystroke adds after the remaining
        ' text.
        txtF.SelectionStart = Len(txtF.Text)
    End Sub
    Private Sub btC_Click(sender As Object, e As EventArgs) Handles btC.Click
        ' Clears both the formula and the shown result; the six slots and the parameter fields are
        ' kept.
        txtF.Text = ""
        lblErgebnis.Text = ""
    End Sub

    Private Sub txtF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtF.KeyPress
        ' The typed character goes through InputVBScript as a character code, and whatever code it
        ' returns replaces the keystroke; the six slot fields below use the same filter.
        Dim nAsc As Integer = Asc(e.KeyChar)
        nAsc = InputVBScript(nAsc)
        e.KeyChar = Chr(nAsc)
    End Sub
    Private Sub txtF_DoubleClick(sender As Object, e As EventArgs) Handles txtF.DoubleClick
        ' Each slot whose option button is checked receives a copy of the formula; with none
        ' checked, nothing happens.
        If obF1.Checked Then txtFKT1.Text = txtF.Text
        If obF2.Checked Then txtFKT2.Text = txtF.Text
        If obF3.Checked Then txtFKT3.Text = txtF.Text
        If obF4.Checked Then txtFKT4.Text = txtF.Text
        If obF5.Checked Then txtFKT5.Text = txtF.Text
        If obF6.Checked Then txtFKT6.Text = txtF.Text
    End Sub

    Private Sub txtFKT1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFKT1.KeyPress
        Dim nAsc As Integer = Asc(e.KeyChar)
        nAsc = InputVBScript(nAsc)
        e.KeyChar = Chr(nAsc)
    End Sub
    Private Sub txtFKT2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFKT2.KeyPress
        Dim nAsc As Integer = Asc(e.KeyChar)
        nAsc = InputVBScript(nAsc)
        e.KeyChar = Chr(nAsc)
    End Sub
    Private Sub txtFKT3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFKT3.KeyPress
        Dim nAsc As Integer = Asc(e.KeyChar)
        nAsc = InputVBScript(nAsc)
        e.KeyChar = Chr(nAsc)
    End Sub
    Private Sub txtFKT4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFKT4.KeyPress
        Dim nAsc As Integer = Asc(e.KeyChar)
        nAsc = InputVBScript(nAsc)
        e.KeyChar = Chr(nAsc)
    End Sub
    Private Sub txtFKT5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFKT5.KeyPress
        Dim nAsc As Integer = Asc(e.KeyChar)
        nAsc = InputVBScript(nAsc)
        e.KeyChar = Chr(nAsc)
    End Sub
    Private Sub txtFKT6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFKT6.KeyPress
        Dim nAsc As Integer = Asc(e.KeyChar)
        nAsc = InputVBScript(nAsc)
        e.KeyChar = Chr(nAsc)
    End Sub

    ''' <summary>
    ''' Double-clicking a slot loads its content into txtF and replaces the current formula; the
    ''' other five slots work the same way.
    ''' </summary>
    Private Sub txtFKT1_DoubleClick(sender As Object, e As EventArgs) Handles txtFKT1.DoubleClick
        txtF.Text = txtFKT1.Text
    End Sub
    Private Sub txtFKT2_DoubleClick(sender As Object, e As EventArgs) Handles txtFKT2.DoubleClick
        txtF.Text = txtFKT2.Text
    End Sub
    Private Sub txtFKT3_DoubleClick(sender As Object, e As EventArgs) Handles txtFKT3.DoubleClick
        txtF.Text = txtFKT3.Text
    End Sub
    Private Sub txtFKT4_DoubleClick(sender As Object, e As EventArgs) Handles txtFKT4.DoubleClick
        txtF.Text = txtFKT4.Text
    End Sub
    Private Sub txtFKT5_DoubleClick(sender As Object, e As EventArgs) Handles txtFKT5.DoubleClick
        txtF.Text = txtFKT5.Text
    End Sub
    Private Sub txtFKT6_DoubleClick(sender As Object, e As EventArgs) Handles txtFKT6.DoubleClick
        txtF.Text = txtFKT6.Text
    End Sub

    ''' <summary>
    ''' Empties only the first slot; btCF2 to btCF6 clear their own slots likewise.
    ''' </summary>
    Private Sub btCF1_Click(sender As Object, e As EventArgs) Handles btCF1.Click
        txtFKT1.Text = ""
    End Sub
    Private Sub btCF2_Click(sender As Object, e As EventArgs) Handles btCF2.Click
        txtFKT2.Text = ""
    End Sub
    Private Sub btCF3_Click(sender As Object, e As EventArgs) Handles btCF3.Click
        txtFKT3.Text = ""
    End Sub
    Private Sub btCF4_Click(sender As Object, e As EventArgs) Handles btCF4.Click
        txtFKT4.Text = ""
    End Sub
    Private Sub btCF5_Click(sender As Object, e As EventArgs) Handles btCF5.Click
        txtFKT5.Text = ""
    End Sub
    Private Sub btCF6_Click(sender As Object, e As EventArgs) Handles btCF6.Click
        txtFKT6.Text = ""
    End Sub

    Private Sub bt11_Click(sender As Object, e As EventArgs) Handles bt11.Click
        ' The digit buttons pass their digit to NebentastaturSchreibenLog as a one-character
        ' string.
        NebentastaturSchreibenLog("1")
    End Sub
    Private Sub bt22_Click(sender As Object, e As EventArgs) Handles bt22.Click
        NebentastaturSchreibenLog("2")
    End Sub
    Private Sub bt33_Click(sender As Object, e As EventArgs) Handles bt33.Click
        NebentastaturSchreibenLog("3")
    End Sub
    Private Sub bt44_Click(sender As Object, e As EventArgs) Handles bt44.Click
        NebentastaturSchreibenLog("4")
    End Sub
    Private Sub bt55_Click(sender As Object, e As EventArgs) Handles bt55.Click
        NebentastaturSchreibenLog("5")
    End Sub
    Private Sub bt66_Click(sender As Object, e As EventArgs) Handles bt66.Click
        NebentastaturSchreibenLog("6")
    End Sub
    Private Sub bt77_Click(sender As Object, e As EventArgs) Handles bt77.Click
        NebentastaturSchreibenLog("7")
    End Sub
    Private Sub bt88_Click(sender As Object, e As EventArgs) Handles bt88.Click
        NebentastaturSchreibenLog("8")
    End Sub
    Private Sub bt99_Click(sender As Object, e As EventArgs) Handles bt99.Click
        NebentastaturSchreibenLog("9")
    End Sub
    Private Sub bt00_Click(sender As Object, e As EventArgs) Handles bt00.Click
        NebentastaturSchreibenLog("0")
    End Sub
    Private Sub btEE_Click(sender As Object, e As EventArgs) Handles btEE.Click
        ' The constant buttons pass a numeric value instead of a digit string: e for this one, and
        ' 2e, 2π, π, π/2, π/3, π/4 and π/6 for the ones below; for example, π/6 is about 0.5236.
        NebentastaturSchreibenLog(Math.E)
    End Sub
    Private Sub bt2E_Click(sender As Object, e As EventArgs) Handles bt2E.Click
        NebentastaturSchreibenLog(2 * Math.E)
    End Sub
    Private Sub bt2PI_Click(sender As Object, e As EventArgs) Handles bt2Pi.Click
        NebentastaturSchreibenLog(2 * Math.PI)
    End Sub
    Private Sub btPIPI_Click(sender As Object, e As EventArgs) Handles btPiPi.Click
        NebentastaturSchreibenLog(Math.PI)
    End Sub
    Private Sub btPId2_Click(sender As Object, e As EventArgs) Handles btPid2.Click
        NebentastaturSchreibenLog(Math.PI / 2)
    End Sub
    Private Sub btPId3_Click(sender As Object, e As EventArgs) Handles btPid3.Click
        NebentastaturSchreibenLog(Math.PI / 3)
    End Sub
    Private Sub btPId4_Click(sender As Object, e As EventArgs) Handles btPid4.Click
        NebentastaturSchreibenLog(Math.PI / 4)
    End Sub
    Private Sub btPId6_Click(sender As Object, e As EventArgs) Handles btPid6.Click
        NebentastaturSchreibenLog(Math.PI / 6)
    End Sub

    Private Sub btPM_Click(sender As Object, e As EventArgs) Handles btPM.Click
        ' An empty field becomes a lone "-" so that a negative number can be typed after it, and a
        ' lone "-" toggles back to empty. Any other text is converted to a number and negated
        ' through the current culture, for example "2,5" becomes "-2,5".
        ' Text that cannot be read as a number, such as a lone comma, stays as it is.
        On Error Resume Next
        ' Each of the seven blocks tests its own option button, so several fields can change in
        ' one click, and under On Error Resume Next a failed conversion in one block still lets
        ' the later blocks run.
        If rbA.Checked = True Then
            If txtPA.Text = "" Then
                txtPA.Text = "-"
            ElseIf txtPA.Text = "-" Then
                txtPA.Text = ""
            Else
                ' Multiplying the text by -1 converts it to a Double and back to text, so "-4"
                ' becomes "4", and with a comma culture "0,50" comes back as "-0,5".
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

    Private Sub btR2G_Click(sender As Object, e As EventArgs) Handles btR2G.Click
        ' Converts the checked fields from radians to degrees by multiplying by 180/π, so "1"
        ' becomes about 57,3 and π/2 becomes 90; empty fields and a lone "-" are skipped because
        ' they are not numbers yet.
        If rbA.Checked = True And txtPA.Text <> "" And txtPA.Text <> "-" Then
            txtPA.Text = txtPA.Text * 180 / Math.PI
        End If
        If rbB.Checked = True And txtPB.Text <> "" And txtPB.Text <> "-" Then
            txtPB.Text = txtPB.Text * 180 / Math.PI
        End If
        If rbC.Checked = True And txtPC.Text <> "" And txtPC.Text <> "-" Then
            txtPC.Text = txtPC.Text * 180 / Math.PI
        End If
        If rbD.Checked = True And txtPD.Text <> "" And txtPD.Text <> "-" Then
            txtPD.Text = txtPD.Text * 180 / Math.PI
        End If
        If rbF.Checked = True And txtPF.Text <> "" And txtPF.Text <> "-" Then
            txtPF.Text = txtPF.Text * 180 / Math.PI
        End If
        If rbG.Checked = True And txtPG.Text <> "" And txtPG.Text <> "-" Then
            txtPG.Text = txtPG.Text * 180 / Math.PI
        End If
        If rbX.Checked = True And txtX.Text <> "" And txtX.Text <> "-" Then
            txtX.Text = txtX.Text * 180 / Math.PI
        End If
    End Sub
    Private Sub btG2R_Click(sender As Object, e As EventArgs) Handles btG2R.Click
        ' The reverse conversion multiplies by π/180, so 180 becomes about 3,14159 and 30 becomes
        ' about 0,5236; the same guards against empty text and a lone "-" apply.
        If rbA.Checked = True And txtPA.Text <> "" And txtPA.Text <> "-" Then
            txtPA.Text = txtPA.Text * Math.PI / 180
        End If
        If rbB.Checked = True And txtPB.Text <> "" And txtPB.Text <> "-" Then
            txtPB.Text = txtPB.Text * Math.PI / 180
        End If
        If rbC.Checked = True And txtPC.Text <> "" And txtPC.Text <> "-" Then
            txtPC.Text = txtPC.Text * Math.PI / 180
        End If
        If rbD.Checked = True And txtPD.Text <> "" And txtPD.Text <> "-" Then
            txtPD.Text = txtPD.Text * Math.PI / 180
        End If
        If rbF.Checked = True And txtPF.Text <> "" And txtPF.Text <> "-" Then
            txtPF.Text = txtPF.Text * Math.PI / 180
        End If
        If rbG.Checked = True And txtPG.Text <> "" And txtPG.Text <> "-" Then
            txtPG.Text = txtPG.Text * Math.PI / 180
        End If
        If rbX.Checked = True And txtX.Text <> "" And txtX.Text <> "-" Then
            txtX.Text = txtX.Text * Math.PI / 180
        End If
    End Sub

    Private Sub btKomKom_Click(sender As Object, e As EventArgs) Handles btKomKom.Click
        ' Appends a decimal comma to each checked field: "" becomes "0,", "-" becomes "-0," and
        ' "12" becomes "12,".
        If rbA.Checked = True Then
            ' A field that already has a comma ends the whole handler, not just this block, so the
            ' fields handled by later blocks are left unchanged in that click.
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

    Private Sub btCA_Click(sender As Object, e As EventArgs) Handles btCA.Click
        ' Clears the A parameter; the buttons below clear B, C, D, F, G and X the same way.
        txtPA.Text = ""
    End Sub
    Private Sub btCB_Click(sender As Object, e As EventArgs) Handles btCB.Click
        txtPB.Text = ""
    End Sub
    Private Sub btCC_Click(sender As Object, e As EventArgs) Handles btCC.Click
        txtPC.Text = ""
    End Sub
    Private Sub btCD_Click(sender As Object, e As EventArgs) Handles btCD.Click
        txtPD.Text = ""
    End Sub
    Private Sub btCF_Click(sender As Object, e As EventArgs) Handles btCF.Click
        txtPF.Text = ""
    End Sub
    Private Sub btCG_Click(sender As Object, e As EventArgs) Handles btCG.Click
        txtPG.Text = ""
    End Sub
    Private Sub btCx_Click(sender As Object, e As EventArgs) Handles btCX.Click
        txtX.Text = ""
    End Sub

    Private Sub btFKTStore_Click(sender As Object, e As EventArgs) Handles btFKTStore.Click
        On Error GoTo Errorhandler
        Dim sBez As String
        Dim i As Integer = 0

        ' An empty formula is never stored, and the name prompt is not shown.
        If txtF.Text = "" Then Exit Sub

        ' InputBox returns an empty string on Cancel, and in that case nothing is stored.
        sBez = InputBox("Bitte geben Sie einen Namen für die Funktion ein.", "Funktion speichern")
        If sBez = "" Then Exit Sub

        i = 0
        ' Puts the new entry into the first free row from 0 to 300. Names are not checked for
        ' duplicates, and when all 301 rows are used the loop ends without storing anything.
        Do While i <= 300
            If arrFKT(i, 0) Is Nothing Then
                arrFKT(i, 0) = sBez
                arrFKT(i, 1) = txtF.Text
                Exit Do
            End If
            i = i + 1
        Loop

        ' The list is rebuilt from row 0 up to the first empty row, and each entry is its 1-based
        ' row number, a bar and the name; for example, row 2 named Kurve appears as "3|Kurve".
        ' cbFunktionen_SelectedIndexChanged reads that number back.
        cbFunktionen.Items.Clear()

        i = 0
        Do While i <= 300
            If arrFKT(i, 0) Is Nothing Then
                Exit Do
            Else
                cbFunktionen.Items.Add((i + 1) & "|" & arrFKT(i, 0))
            End If
            i = i + 1
        Loop

        ' The file in the program directory is overwritten, not appended to, with one
        ' "name|formula" line per filled row, so after this call it mirrors the array.
        Dim sPath As String = My.Application.Info.DirectoryPath & "\FunctionsLog.txt"
        i = 0
        Dim sWriteLine As String
        Using sw As New System.IO.StreamWriter(sPath)
            Do
                If arrFKT(i, 0) Is Nothing Then
                    Exit Do
                Else
                    sWriteLine = arrFKT(i, 0) & "|" & arrFKT(i, 1)
                    sw.WriteLine(sWriteLine)
                End If
                i = i + 1
            Loop
            sw.Close()
        End Using
        Exit Sub
' Any runtime error in this handler, including a file write failure, is reported and closes the
' form.
Errorhandler:
        MsgBox("Fehler beim Speichern der Funktionen" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        Me.Close()
    End Sub
    Private Sub cbFunktionen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbFunktionen.SelectedIndexChanged
        ' Turns the list entry back into an array row: for "3|Kurve", InStr finds the bar at
        ' position 2, Mid takes "3", and subtracting 1 gives row 2, whose formula replaces txtF.
        Dim sFkt As String = cbFunktionen.Text
        Dim iPos As Integer
        If sFkt <> "" Then
            iPos = InStr(1, sFkt, "|")
            Dim [iF] As Integer = CInt(Mid(sFkt, 1, iPos - 1)) - 1
            txtF.Text = arrFKT([iF], 1)
        End If
    End Sub
    Private Sub btCFKTStore_Click(sender As Object, e As EventArgs) Handles btCFKTStore.Click
        On Error GoTo Errorhandler
        Dim sPath As String
        Dim i As Integer
        Dim iD As Integer
        Dim iMsgBox As Integer

        If cbFunktionen.Text = "" Then Exit Sub

        ' The position of the selected text in the list equals its array row, because the list is
        ' filled in array order starting at row 0.
        iD = cbFunktionen.Items.IndexOf(cbFunktionen.Text)

        ' The confirmation shows the formula of that row, not its name.
        iMsgBox = MsgBox("Wollen Sie wirklich die Funktion " & arrFKT(iD, 1) & " löschen?", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, "Funktion löschen")

        ' 2 is the value MsgBox returns for Cancel, so only OK goes on to delete.
        If iMsgBox = 2 Then Exit Sub

        ' Closes the gap by moving each later row up by one, reading up to row 300, and then
        ' empties row 300. With rows 0 to 2 filled and row 1 deleted, row 2 moves to row 1 and row
        ' 2 becomes empty, so the rule of no gaps holds.
        i = iD
        Do While i <= 299
            arrFKT(i, 0) = arrFKT(i + 1, 0)
            arrFKT(i, 1) = arrFKT(i + 1, 1)
            i = i + 1
        Loop

        arrFKT(300, 0) = Nothing
        arrFKT(300, 1) = Nothing

        ' Rebuilding renumbers the entries, so every number after the deleted one drops by one.
        cbFunktionen.Items.Clear()

        i = 0
        Do While i <= 300
            If arrFKT(i, 0) Is Nothing Then
                Exit Do
            Else
                cbFunktionen.Items.Add((i + 1) & "|" & arrFKT(i, 0))
            End If
            i = i + 1
        Loop

        ' Clears the selection and the formula so that no entry still refers to the removed row.
        cbFunktionen.Text = ""
        txtF.Text = ""

        sPath = My.Application.Info.DirectoryPath & "\FunctionsLog.txt"
        i = 0
        Dim sWriteLine As String
        ' Rewrites the whole file as the store handler does, but stops at the first row whose
        ' formula, rather than whose name, is Nothing.
        Using sw As New StreamWriter(sPath)
            Do
                If arrFKT(i, 1) Is Nothing Then
                    Exit Do
                Else
                    sWriteLine = arrFKT(i, 0) & "|" & arrFKT(i, 1)
                    sw.WriteLine(sWriteLine)
                End If
                i = i + 1
            Loop
            sw.Close()
        End Using
        Exit Sub
' Any runtime error here, including a file write failure, is reported and closes the form.
Errorhandler:
        MsgBox("Fehler beim Speichern der Funktionen" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        Me.Close()
    End Sub

    Private Sub btHelp_Click(sender As Object, e As EventArgs) Handles btHelp.Click, btHilfe.Click
        ' Both help buttons open the same help form.
        frmHelpLogarithmus.Show()
    End Sub

    Private Sub txtPA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPA.KeyPress
        ' Backspace is let through before the filter, so deleting is not subject to it. The filter
        ' gets the character code and the field's current text, and the code it returns replaces
        ' the keystroke.
        If e.KeyChar = Chr(Keys.Back) Then Exit Sub
        Dim nAsc As Integer = Asc(e.KeyChar)
        nAsc = InputZahlenUndKomma(nAsc, txtPA.Text)
        e.KeyChar = Chr(nAsc)
    End Sub
    Private Sub txtPB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPB.KeyPress
        ' Works like the A field, using the B field's text; the C and D fields below follow the
        ' same pattern.
        If e.KeyChar = Chr(Keys.Back) Then Exit Sub
        Dim nAsc As Integer = Asc(e.KeyChar)
        nAsc = InputZahlenUndKomma(nAsc, txtPB.Text)
        e.KeyChar = Chr(nAsc)
    End Sub
    Private Sub txtPC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPC.KeyPress
        If e.KeyChar = Chr(Keys.Back) Then Exit Sub
        Dim nAsc As Integer = Asc(e.KeyChar)
        nAsc = InputZahlenUndKomma(nAsc, txtPC.Text)
        e.KeyChar = Chr(nAsc)
    End Sub
    Private Sub txtPD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPD.KeyPress
        If e.KeyChar = Chr(Keys.Back) Then Exit Sub
        Dim nAsc As Integer = Asc(e.KeyChar)
        nAsc = InputZahlenUndKomma(nAsc, txtPD.Text)
        e.KeyChar = Chr(nAsc)
    End Sub
    Private Sub lblErgebnis_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblErgebnis.DoubleClick
        ' Copies the result into X so it can serve as the next input, and calling Select with the
        ' start at the text length puts the caret after the last character.
        txtX.Text = lblErgebnis.Text
        txtX.Select(Len(txtX.Text), 1)
    End Sub
End Class
