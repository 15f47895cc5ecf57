' Drives a parameter dialog built around an expression box, txtF. Buttons insert variable markers
' into txtF or delete its text, and double-clicks copy text between txtF and eight slot boxes,
' txtFkt1xp through txtFkt4yp. Six parameter boxes, txtPAp to txtPGp, get sign toggling, clearing
' and per-key filtering through InputZahlenUndKomma, while txtF and the slots filter keys through
' InputVBScript. Named expressions live in arrFKTP, with the name in column 0 and the expression
' in column 1. Storing and deleting both rebuild the cbFunktionenP list from that array and
' rewrite FunctionsParam.txt in the application folder. Their loops stop at the first row whose
' name or expression is Nothing, so they rely on entries being packed from row 0.
Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

    Private Sub btVarD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVarD.Click
        With Me.txtF
            Dim intpos As Integer

            intpos = .SelectionStart + .SelectionLength
            ' Assigning SelectedText replaces the highlighted text, or inserts at the caret when
            ' nothing is selected, so "a+" with the caret at the end becomes "a+(D)".
            .SelectedText = "(D)"
            intpos = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Same insertion as the D button, with the marker (F).
    ''' </summary>
    Private Sub btVarF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVarF.Click
        With Me.txtF
            Dim intpos As Integer

            intpos = .SelectionStart + .SelectionLength
            .SelectedText = "(F)"
            intpos = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Same insertion as the D button, with the marker (G).
    ''' </summary>
    Private Sub btVarG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVarG.Click
        With Me.txtF
            Dim intpos As Integer

            intpos = .SelectionStart + .SelectionLength
            .SelectedText = "(G)"
            intpos = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Same insertion as the D button, with the marker (T).
    ''' </summary>
    Private Sub btVarT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVarT.Click
        With Me.txtF
            Dim intpos As Integer

            intpos = .SelectionStart + .SelectionLength
            .SelectedText = "(T)"
            intpos = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Deletes the last character of txtF wherever the caret is, so "sin(T)" becomes "sin(T". The
    ''' emptiness guard matters because Len - 1 would be -1 for empty text, and Mid rejects a
    ''' negative length.
    ''' </summary>
    Private Sub btBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBS.Click
        'Backspace
        If Me.txtF.Text <> "" Then Me.txtF.Text = Mid(Me.txtF.Text, 1, Len(Me.txtF.Text) - 1)
        ' Moves the caret to the end so further typing continues after the shortened text.
        Me.txtF.SelectionStart = Len(Me.txtF.Text)
    End Sub

    ''' <summary>
    ''' Empties only the editor; the slots, the parameter boxes and the stored list are left as they
    ''' are.
    ''' </summary>
    Private Sub btC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btC.Click
        Me.txtF.Text = ""
    End Sub

    ''' <summary>
    ''' Whatever character code InputVBScript returns replaces the typed character, so that function
    ''' alone decides what reaches txtF.
    ''' </summary>
    Private Sub txtF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtF.KeyPress
        Dim Key As Integer

        ' Convert KeyChar to KeyCode to compare with using the
        ' key code constants.
        Key = Asc(e.KeyChar)
        Key = InputVBScript(Key)

        e.KeyChar = Chr(Key)
    End Sub
    ''' <summary>
    ''' Copies the editor text into every slot whose ob option button is checked. The eight tests
    ''' are independent, so each checked button's slot receives its own copy.
    ''' </summary>
    Private Sub txtF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF.DoubleClick
        With Me
            If .ob1xp.Checked = True Then .txtFkt1xp.Text = .txtF.Text
            If .ob1yp.Checked = True Then .txtFkt1yp.Text = .txtF.Text
            If .ob2xp.Checked = True Then .txtFkt2xp.Text = .txtF.Text
            If .ob2yp.Checked = True Then .txtFkt2yp.Text = .txtF.Text
            If .ob3xp.Checked = True Then .txtFkt3xp.Text = .txtF.Text
            If .ob3yp.Checked = True Then .txtFkt3yp.Text = .txtF.Text
            If .ob4xp.Checked = True Then .txtFkt4xp.Text = .txtF.Text
            If .ob4yp.Checked = True Then .txtFkt4yp.Text = .txtF.Text
        End With
    End Sub

    ''' <summary>
    ''' This and the next seven handlers apply the same InputVBScript filter to the slot boxes.
    ''' Their numbers run 1 to 8 in the order 1xp, 1yp, 2xp, 2yp and so on, so txtFKT5 handles
    ''' txtFkt3xp.
    ''' </summary>
    Private Sub txtFKT1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFkt1xp.KeyPress
        Dim Key As Integer

        ' Convert KeyChar to KeyCode to compare with using the
        ' key code constants.
        Key = Asc(e.KeyChar)
        Key = InputVBScript(Key)

        e.KeyChar = Chr(Key)
    End Sub
    Private Sub txtFKT2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFkt1yp.KeyPress
        Dim Key As Integer

        ' Convert KeyChar to KeyCode to compare with using the
        ' key code constants.
        Key = Asc(e.KeyChar)
        Key = InputVBScript(Key)

        e.KeyChar = Chr(Key)
    End Sub
    Private Sub txtFKT3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFkt2xp.KeyPress
        Dim Key As Integer

        ' Convert KeyChar to KeyCode to compare with using the
        ' key code constants.
        Key = Asc(e.KeyChar)
        Key = InputVBScript(Key)

        e.KeyChar = Chr(Key)
    End Sub
    Private Sub txtFKT4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFkt2yp.KeyPress
        Dim Key As Integer

        ' Convert KeyChar to KeyCode to compare with using the
        ' key code constants.
        Key = Asc(e.KeyChar)
        Key = InputVBScript(Key)

        e.KeyChar = Chr(Key)
    End Sub
    Private Sub txtFKT5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFkt3xp.KeyPress
        Dim Key As Integer

        ' Convert KeyChar to KeyCode to compare with using the
        ' key code constants.
        Key = Asc(e.KeyChar)
        Key = InputVBScript(Key)

        e.KeyChar = Chr(Key)
    End Sub
    Private Sub txtFKT6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFkt3yp.KeyPress
        Dim Key As Integer

        ' Convert KeyChar to KeyCode to compare with using the
        ' key code constants.
        Key = Asc(e.KeyChar)
        Key = InputVBScript(Key)

        e.KeyChar = Chr(Key)
    End Sub

    Private Sub txtFKT7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFkt4xp.KeyPress
        Dim Key As Integer

        ' Convert KeyChar to KeyCode to compare with using the
        ' key code constants.
        Key = Asc(e.KeyChar)
        Key = InputVBScript(Key)

        e.KeyChar = Chr(Key)
    End Sub
    Private Sub txtFKT8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFkt4yp.KeyPress
        Dim Key As Integer

        ' Convert KeyChar to KeyCode to compare with using the
        ' key code constants.
        Key = Asc(e.KeyChar)
        Key = InputVBScript(Key)

        e.KeyChar = Chr(Key)
    End Sub

    ''' <summary>
    ''' Loads a slot into txtF and overwrites the editor, the reverse of txtF_DoubleClick. The next
    ''' seven handlers do the same for the other slots, in the same 1xp to 4yp order.
    ''' </summary>
    Private Sub txtFKT1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFkt1xp.DoubleClick
        txtF.Text = txtFkt1xp.Text
    End Sub

    Private Sub txtFKT2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFkt1yp.DoubleClick
        txtF.Text = txtFkt1yp.Text
    End Sub

    Private Sub txtFKT3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFkt2xp.DoubleClick
        txtF.Text = txtFkt2xp.Text
    End Sub

    Private Sub txtFKT4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFkt2yp.DoubleClick
        txtF.Text = txtFkt2yp.Text
    End Sub

    Private Sub txtFKT5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFkt3xp.DoubleClick
        txtF.Text = txtFkt3xp.Text
    End Sub

    Private Sub txtFKT6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFkt3yp.DoubleClick
        txtF.Text = txtFkt3yp.Text
    End Sub

    Private Sub txtFKT7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFkt4xp.DoubleClick
        txtF.Text = txtFkt4xp.Text
    End Sub

    Private Sub txtFKT8_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFkt4yp.DoubleClick
        txtF.Text = txtFkt4yp.Text
    End Sub

    ''' <summary>
    ''' btCF1 to btCF8 each empty one slot in that same order; btCF, with no digit, further down
    ''' clears the F parameter instead.
    ''' </summary>
    Private Sub btCF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF1.Click
        Me.txtFkt1xp.Text = ""
    End Sub

    Private Sub btCF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF2.Click
        Me.txtFkt1yp.Text = ""
    End Sub

    Private Sub btCF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF3.Click
        Me.txtFkt2xp.Text = ""
    End Sub

    Private Sub btCF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF4.Click
        Me.txtFkt2yp.Text = ""
    End Sub

    Private Sub btCF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF5.Click
        Me.txtFkt3xp.Text = ""
    End Sub

    Private Sub btCF6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF6.Click
        Me.txtFkt3yp.Text = ""
    End Sub

    Private Sub btCF7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF7.Click
        Me.txtFkt4xp.Text = ""
    End Sub

    Private Sub btCF8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF8.Click
        Me.txtFkt4yp.Text = ""
    End Sub

    Private Sub btPM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPM.Click
        ' Text that cannot be read as a number, such as a lone comma, stays as it is.
        On Error Resume Next
        ' Each checked radio button toggles the sign of its own box, in the order A, B, C, D, F,
        ' G. Empty becomes "-" so a negative number can be started, and a lone "-" returns to
        ' empty. Because of Resume Next, a failed conversion skips only that one assignment, and
        ' the remaining blocks still run.
        If Me.rbA.Checked = True Then
            If Me.txtPAp.Text = "" Then
                Me.txtPAp.Text = "-"
            ElseIf Me.txtPAp.Text = "-" Then
                Me.txtPAp.Text = ""
            Else
                ' CDbl follows the current culture, so under a German locale "2,5" becomes "-2,5".
                ' Example: "3" becomes "-3" and "-3" becomes "3".
                Me.txtPAp.Text = -1 * CDbl(Me.txtPAp.Text)
            End If
        End If

        ' Same three-way toggle for parameter B.
        If Me.rbB.Checked = True Then
            If Me.txtPBp.Text = "" Then
                Me.txtPBp.Text = "-"
            ElseIf Me.txtPBp.Text = "-" Then
                Me.txtPBp.Text = ""
            Else
                ' The Double result is turned back into text, so "-4" becomes "4" and "0,5"
                ' becomes "-0,5" under a comma-decimal culture.
                Me.txtPBp.Text = -1 * CDbl(Me.txtPBp.Text)
            End If
        End If

        ' Same toggle for parameter C.
        If Me.rbC.Checked = True Then
            If Me.txtPCp.Text = "" Then
                Me.txtPCp.Text = "-"
            ElseIf Me.txtPCp.Text = "-" Then
                Me.txtPCp.Text = ""
            Else
                Me.txtPCp.Text = -1 * CDbl(Me.txtPCp.Text)
            End If
        End If

        ' Same toggle for parameter D.
        If Me.rbD.Checked = True Then
            If Me.txtPDp.Text = "" Then
                Me.txtPDp.Text = "-"
            ElseIf Me.txtPDp.Text = "-" Then
                Me.txtPDp.Text = ""
            Else
                Me.txtPDp.Text = -1 * CDbl(Me.txtPDp.Text)
            End If
        End If

        ' Same toggle for parameter F.
        If Me.rbF.Checked = True Then
            If Me.txtPFp.Text = "" Then
                Me.txtPFp.Text = "-"
            ElseIf Me.txtPFp.Text = "-" Then
                Me.txtPFp.Text = ""
            Else
                Me.txtPFp.Text = -1 * CDbl(Me.txtPFp.Text)
            End If
        End If

        ' Same toggle for parameter G, the last of the six.
        If Me.rbG.Checked = True Then
            If Me.txtPGp.Text = "" Then
                Me.txtPGp.Text = "-"
            ElseIf Me.txtPGp.Text = "-" Then
                Me.txtPGp.Text = ""
            Else
                Me.txtPGp.Text = -1 * CDbl(Me.txtPGp.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' btCA to btCG each empty the matching parameter box, using the same letters as the sign
    ''' button.
    ''' </summary>
    Private Sub btCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCA.Click
        Me.txtPAp.Text = ""
    End Sub

    Private Sub btCB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCB.Click
        Me.txtPBp.Text = ""
    End Sub

    Private Sub btCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCC.Click
        Me.txtPCp.Text = ""
    End Sub

    Private Sub btCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCD.Click
        Me.txtPDp.Text = ""
    End Sub

    Private Sub btCF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF.Click
        Me.txtPFp.Text = ""
    End Sub

    Private Sub btCG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCG.Click
        Me.txtPGp.Text = ""
    End Sub

    ''' <summary>
    ''' Asks for a name, puts it with the expression from txtF into the first free slot of arrFKTP,
    ''' rebuilds the list and rewrites the whole file. Does nothing when txtF is empty. Any run-time
    ''' error is reported and closes the form.
    ''' </summary>
    Private Sub btFKTStore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSpeichernP.Click
        ' Any run-time error jumps to fehler, which reports it and closes the dialog.
        On Error GoTo fehler
        Dim Eingabe As String
        Dim SavePath As String
        Dim i As Integer = 0

        If Me.txtF.Text = "" Then
            Exit Sub
        End If

        Eingabe = InputBox("Bitte geben Sie einen Namen für die Funktion ein.", "Funktion speichern")
        ' A cancelled InputBox also returns an empty string, so cancelling and entering nothing
        ' both leave without storing. Names are not checked for duplicates.
        If Eingabe = "" Then Exit Sub

        i = 0
        ' Scans rows 0 to 600, 601 in all, for the first row whose name is Nothing. If every row
        ' is taken, the loop ends without storing, and the list and file are rewritten unchanged.
        Do
            If arrFKTP(i, 0) Is Nothing Then
                arrFKTP(i, 0) = Eingabe
                arrFKTP(i, 1) = Me.txtF.Text
                Exit Do
            End If
            i += 1
        Loop Until i > 600
        ' Each entry is shown as its 1-based row number, a bar and the name, so row 0 named
        ' "Circle" appears as "1|Circle". The selection handler reads that number back to find the
        ' row.
        Me.cbFunktionenP.Items.Clear()
        i = 0
        Do
            If arrFKTP(i, 0) Is Nothing Then
                Exit Do
            Else
                Me.cbFunktionenP.Items.Add(CStr(i + 1) & "|" & CStr(arrFKTP(i, 0)))
            End If
            i += 1
        Loop Until i > 600

        ' The file is replaced, not appended. It gets one "name|expression" line per row, ending
        ' at the first row with no name.
        SavePath = My.Application.Info.DirectoryPath & "\" & "FunctionsParam.txt"
        i = 0
        Using writer As System.IO.StreamWriter = New System.IO.StreamWriter(SavePath)
            Do
                Dim inhalt As String
                If arrFKTP(i, 0) Is Nothing Then
                    Exit Do
                Else
                    inhalt = CStr(arrFKTP(i, 0)) & "|" & CStr(arrFKTP(i, 1))
                    writer.WriteLine(inhalt)
                    i += 1
                End If
            Loop
            writer.Close()
        End Using

Exit Sub
' Reached from any failing step above, including the file write. The message carries the error
' description before the dialog closes.
fehler:
        MsgBox("Fehler beim Speichern der Funktionen" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the stored expression for the chosen entry into txtF. The digits before the first bar
    ''' are the 1-based row, so "3|Circle" loads arrFKTP(2, 1).
    ''' </summary>
    Private Sub cbFunktionen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbFunktionenP.SelectedIndexChanged
        Dim AuswahlString As String
        Dim intPos As Integer
        Dim intAuswahl As Integer

        AuswahlString = Me.cbFunktionenP.Text
        ' The list text can be empty after the store and delete handlers clear or rebuild the
        ' list; this exit avoids parsing it.
        If AuswahlString = "" Then
            Exit Sub
        Else
            intPos = InStr(1, AuswahlString, "|")
            intAuswahl = CInt(Mid(AuswahlString, 1, intPos - 1)) - 1
            txtF.Text = arrFKTP(intAuswahl, 1)
        End If
    End Sub

    Private Sub btCFKTStore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCFKTp.Click
        On Error GoTo fehler
        Dim SavePath As String
        Dim Ergebnis As Integer
        Dim intAktuell As Integer
        Dim i As Integer

        If Me.cbFunktionenP.Text = "" Then
            Exit Sub
        End If

        ' The list is built in array order from row 0, so the position of the matching item equals
        ' its arrFKTP row. Text that matches no item gives -1, and the array access then fails
        ' into the error handler.
        intAktuell = Me.cbFunktionenP.Items.IndexOf(Me.cbFunktionenP.Text)
        ' The confirmation shows the expression from column 1, not the name.
        Ergebnis = MsgBox("Wollen Sie wirklich die Funktion " & CStr(arrFKTP(intAktuell, 1)) & " löschen?", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, _
"Funktion löschen")

        ' MsgBox returns 2 for Cancel, which aborts; OK (1) continues to the deletion.
        If Ergebnis = 2 Then Exit Sub

        ' Shifts every later row up by one. Deleting row 1 of filled rows 0 to 3 moves row 2 to 1
        ' and row 3 to 2, and row 3 then takes the Nothing from row 4.
        For i = intAktuell To 599
            arrFKTP(i, 0) = arrFKTP(i + 1, 0)
            arrFKTP(i, 1) = arrFKTP(i + 1, 1)
        Next i
        ' The last row has no successor to copy from, so it is set to empty strings.
        arrFKTP(600, 0) = ""
        arrFKTP(600, 1) = ""

        Me.cbFunktionenP.Items.Clear()
        i = 0
        Do
            If arrFKTP(i, 0) Is Nothing Then
                Exit Do
            Else
                Me.cbFunktionenP.Items.Add(CStr(i + 1) & "|" & CStr(arrFKTP(i, 0)))
            End If
            i += 1
        Loop Until i > 600
        ' Clears the selection and the editor so the deleted expression does not stay visible.
        Me.cbFunktionenP.Text = ""
        Me.txtF.Text = ""

        ' Rewrites the whole file from the shifted array, the same way the store handler does.
        SavePath = My.Application.Info.DirectoryPath & "\" & "FunctionsParam.txt"
        i = 0
        Using writer As System.IO.StreamWriter = New System.IO.StreamWriter(SavePath)
            Do
                Dim inhalt As String
                ' This loop stops at the first Nothing expression in column 1, where the store
                ' handler tests the name in column 0. With packed rows both end at the same row.
                If arrFKTP(i, 1) Is Nothing Then
                    Exit Do
                Else
                    inhalt = CStr(arrFKTP(i, 0)) & "|" & CStr(arrFKTP(i, 1))
                    writer.WriteLine(inhalt)
                    i += 1
                End If
            Loop
            writer.Close()
        End Using

        Exit Sub
' Same report-and-close handling as in the store handler.
fehler:
        MsgBox("Fehler beim Speichern der Funktionen" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Show opens the help window without blocking this dialog.
    ''' </summary>
    Private Sub btHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHelp.Click
        frmHelpFunktionenParam.Show()
    End Sub

    ''' <summary>
    ''' Backspace passes through untouched. Other keys go to InputZahlenUndKomma together with the
    ''' box's current text, and the code it returns replaces the typed character. The same pattern
    ''' repeats below for B, C, D, F and G.
    ''' </summary>
    Private Sub txtPAp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPAp.KeyPress
        Dim Key As Integer

        If e.KeyChar = vbBack Then
        Else
            ' Convert KeyChar to KeyCode to compare with using the
            ' key code constants.
            Key = Asc(e.KeyChar)
            Key = InputZahlenUndKomma(Key, Me.txtPAp.Text)

            e.KeyChar = Chr(Key)
        End If
    End Sub

    ''' <summary>
    ''' Same filtering for parameter B, passing txtPBp's own text.
    ''' </summary>
    Private Sub txtPBp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPBp.KeyPress
        Dim Key As Integer

        If e.KeyChar = vbBack Then
        Else
            ' Convert KeyChar to KeyCode to compare with using the
            ' key code constants.
            Key = Asc(e.KeyChar)
            Key = InputZahlenUndKomma(Key, Me.txtPBp.Text)

            e.KeyChar = Chr(Key)
        End If
    End Sub

    ''' <summary>
    ''' Same filtering for parameter C.
    ''' </summary>
    Private Sub txtPCp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPCp.KeyPress
        Dim Key As Integer

        If e.KeyChar = vbBack Then
        Else
            ' Convert KeyChar to KeyCode to compare with using the
            ' key code constants.
            Key = Asc(e.KeyChar)
            Key = InputZahlenUndKomma(Key, Me.txtPCp.Text)

            e.KeyChar = Chr(Key)
        End If
    End Sub

    ''' <summary>
    ''' Same filtering for parameter D.
    ''' </summary>
    Private Sub txtPDp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPDp.KeyPress
        Dim Key As Integer

        If e.KeyChar = vbBack Then
        Else
            ' Convert KeyChar to KeyCode to compare with using the
            ' key code constants.
            Key = Asc(e.KeyChar)
            Key = InputZahlenUndKomma(Key, Me.txtPDp.Text)

            e.KeyChar = Chr(Key)
        End If
    End Sub

    ''' <summary>
    ''' Same filtering for parameter F.
    ''' </summary>
    Private Sub txtPFp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPFp.KeyPress
        Dim Key As Integer

        If e.KeyChar = vbBack Then
        Else
            ' Convert KeyChar to KeyCode to compare with using the
            ' key code constants.
            Key = Asc(e.KeyChar)
            Key = InputZahlenUndKomma(Key, Me.txtPFp.Text)

            e.KeyChar = Chr(Key)
        End If
    End Sub

    ''' <summary>
    ''' Same filtering for parameter G, the last of the six boxes.
    ''' </summary>
    Private Sub txtPGp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPGp.KeyPress
        Dim Key As Integer

        If e.KeyChar = vbBack Then
        Else
            ' Convert KeyChar to KeyCode to compare with using the
            ' key code constants.
            Key = Asc(e.KeyChar)
            Key = InputZahlenUndKomma(Key, Me.txtPGp.Text)

            e.KeyChar = Chr(Key)
        End If
    End Sub

End Class
