' Handles the input side of the curve-discussion form. Variable buttons insert parenthesised names
' into the formula box txtF, and double-clicks copy text between txtF, the function boxes txtFKT1
' to txtFKT4 and txtHilfsgleichung, the point boxes and the result label. KeyPress handlers filter
' typing: formula boxes go through InputVBScript, while the coefficient boxes txtA to txtE and
' txtP01X use a local digit-and-comma filter. Editing any coefficient fires a TextChanged reset
' that blanks the P01 point, calls Variable_Loeschen to set the stored values to Nothing and empty
' every derived position box, and then calls Ableitungen_Loeschen to empty the function boxes.
' Return moves focus around the ring A, B, C, D, E, P01X and back to A, clearing each box it lands
' on.
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the current selection in txtF with "(A)", or inserts it at the caret when nothing
    ''' is selected; for example, "3*" with the caret at the end becomes "3*(A)". The other variable
    ''' buttons below work the same way with their own letter.
    ''' </summary>
    Private Sub btVarA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVarA.Click
        Dim nPos As Integer
        With txtF
            nPos = .SelectionStart + .SelectionLength
            .SelectedText = "(A)"
            nPos = Len(.Text)
        End With
    End Sub
    Private Sub btVarB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVarB.Click
        Dim nPos As Integer
        With txtF
            nPos = .SelectionStart + .SelectionLength
            .SelectedText = "(B)"
            nPos = Len(.Text)
        End With
    End Sub
    Private Sub btVarC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVarC.Click
        Dim nPos As Integer
        With txtF
            nPos = .SelectionStart + .SelectionLength
            .SelectedText = "(C)"
            nPos = Len(.Text)
        End With
    End Sub
    Private Sub btVarD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVarD.Click
        Dim nPos As Integer
        With txtF
            nPos = .SelectionStart + .SelectionLength
            .SelectedText = "(D)"
            nPos = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Inserts "(F)" at the caret or over the selection, like the other variable buttons.
    ''' </summary>
    Private Sub btVarF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVarF.Click
        Dim nPos As Integer
        With txtF
            nPos = .SelectionStart + .SelectionLength
            .SelectedText = "(F)"
            nPos = Len(.Text)
        End With
    End Sub
    Private Sub btVarG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVarG.Click
        Dim nPos As Integer
        With txtF
            nPos = .SelectionStart + .SelectionLength
            .SelectedText = "(G)"
            nPos = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Inserts "(X)" in the same way, so the formula text can refer to the variable by the same
    ''' parenthesised form as the letters above.
    ''' </summary>
    Private Sub btVarX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVarX.Click
        Dim nPos As Integer
        With txtF
            nPos = .SelectionStart + .SelectionLength
            .SelectedText = "(X)"
            nPos = Len(.Text)
        End With
    End Sub

    ' Löscht den String in txtF um ein Zeichen nach links
    Private Sub btBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBS.Click
        ' Mid from position 1 with length Len-1 drops the last character wherever the caret is, so
        ' "(A)+2" becomes "(A)+". The empty check keeps the length from becoming -1, which Mid
        ' would reject with an exception.
        If Not txtF.Text = "" Then
            txtF.Text = Mid(txtF.Text, 1, Len(txtF.Text) - 1)
        End If
        ' Moves the caret back to the end after the text was reassigned, so the next variable
        ' button inserts at the end of the formula.
        txtF.SelectionStart = Len(txtF.Text)
    End Sub

    Private Sub btC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btC.Click
        ' Clears the shown result together with the formula, so an old result cannot be
        ' double-clicked into txtX afterwards.
        txtF.Text = ""
        lblErgebnis.Text = ""
    End Sub

    ' Prüft ob eine erlaubte Taste gedrückt wird.
    ' Das Numpad-Komma wird automatisch immer als "." herausgegeben, nichts machen;
    Private Sub txtF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtF.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)
        ' The key code is passed through InputVBScript, and whatever code it returns is written
        ' back as the character the box receives. The function boxes below repeat exactly these
        ' three steps.
        nTasteCode = InputVBScript(nTasteCode)
        e.KeyChar = Chr(nTasteCode)
    End Sub
    Private Sub txtF_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtF.DoubleClick
        ' Each checked option button copies the whole formula into its target box, overwriting
        ' that box. The five checks are independent Ifs, so this code does not itself limit the
        ' copy to a single target.
        If obF1.Checked Then txtFKT1.Text = txtF.Text
        If obF2.Checked Then txtFKT2.Text = txtF.Text
        If obF3.Checked Then txtFKT3.Text = txtF.Text
        If obF4.Checked Then txtFKT4.Text = txtF.Text
        If obF5.Checked Then txtHilfsgleichung.Text = txtF.Text
    End Sub

    ''' <summary>
    ''' Typing in a function box goes through the same InputVBScript filter as txtF, so formulas
    ''' moved between the boxes follow one set of key rules.
    ''' </summary>
    Private Sub txtFKT1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT1.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)
        nTasteCode = InputVBScript(nTasteCode)
        e.KeyChar = Chr(nTasteCode)
    End Sub
    Private Sub txtFKT2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT2.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)
        nTasteCode = InputVBScript(nTasteCode)
        e.KeyChar = Chr(nTasteCode)
    End Sub
    Private Sub txtFKT3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT3.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)
        nTasteCode = InputVBScript(nTasteCode)
        e.KeyChar = Chr(nTasteCode)
    End Sub
    Private Sub txtFKT4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT4.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)
        nTasteCode = InputVBScript(nTasteCode)
        e.KeyChar = Chr(nTasteCode)
    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to txtHilfsgleichung, the fifth target of the txtF
    ''' double-click.
    ''' </summary>
    Private Sub txtFKT5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHilfsgleichung.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)
        nTasteCode = InputVBScript(nTasteCode)
        e.KeyChar = Chr(nTasteCode)
    End Sub

    ''' <summary>
    ''' Does the reverse of txtF_DoubleClick: it replaces the whole formula with this box's content,
    ''' so it can be edited with the buttons and copied back.
    ''' </summary>
    Private Sub txtFKT1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtFKT1.DoubleClick
        txtF.Text = txtFKT1.Text
    End Sub
    Private Sub txtFKT2_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtFKT2.DoubleClick
        txtF.Text = txtFKT2.Text
    End Sub
    Private Sub txtFKT3_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtFKT3.DoubleClick
        txtF.Text = txtFKT3.Text
    End Sub
    Private Sub txtFKT4_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtFKT4.DoubleClick
        txtF.Text = txtFKT4.Text
    End Sub
    ''' <summary>
    ''' Wired to txtHilfsgleichung despite the FKT5 name, matching the KeyPress handler above.
    ''' </summary>
    Private Sub txtFKT5_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtHilfsgleichung.DoubleClick
        txtF.Text = txtHilfsgleichung.Text
    End Sub

    Private Sub btCF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF1.Click
        txtFKT1.Text = ""
    End Sub
    Private Sub btCF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF2.Click
        txtFKT2.Text = ""
    End Sub
    Private Sub btCF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF3.Click
        txtFKT3.Text = ""
    End Sub
    Private Sub btCF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCF4.Click
        txtFKT4.Text = ""
    End Sub
    ''' <summary>
    ''' Despite the btCF5 name, this handler is wired to btCHG and clears txtHilfsgleichung.
    ''' </summary>
    Private Sub btCF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCHG.Click
        txtHilfsgleichung.Text = ""
    End Sub

    Private Sub btCx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCX.Click
        txtX.Text = ""
    End Sub
    Private Sub btCKo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCKo.Click
        ' Each assignment fires that box's TextChanged handler when its text actually changes.
        ' Clearing the coefficients therefore also clears the P01 point, the stored values and the
        ' function boxes.
        txtA.Text = "" : txtB.Text = "" : txtC.Text = "" : txtD.Text = "" : txtE.Text = ""
    End Sub

    Private Sub txtA_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtA.TextChanged
        ' The order matters. Blanking txtP01X fires txtP01X_TextChanged, which sets txtP01Y to
        ' "0", and the next assignment empties it again. With the order reversed, txtP01Y would be
        ' left showing "0".
        txtP01X.Text = "" : txtP01Y.Text = ""
        ' A coefficient change invalidates everything derived from it, so the stored values and
        ' all result boxes are wiped before they can be read against the new input.
        Call Variable_Loeschen() : Call Ableitungen_Loeschen()
    End Sub
    Private Sub txtA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)

        If nTasteCode = 13 Then ' Wechsel mit Return zum nächsten Eingabefeld
            ' Clearing txtB after moving there fires txtB_TextChanged if txtB held text, which
            ' repeats the full reset. Pressing Return here therefore always discards the previous
            ' B value.
            txtB.Focus()
            txtB.Text = ""
            nTasteCode = 0
        ElseIf nTasteCode = 8 Then
            ' Backspace (code 8) passes through unchanged, so deleting still works.
            Exit Sub
        ElseIf nTasteCode = 3 Or nTasteCode = 22 Then
            ' Codes 3 and 22 are the control characters produced by Ctrl+C and Ctrl+V, so copy and
            ' paste keep working in the box.
            Exit Sub
        ElseIf InStr(1, txtA.Text, ",") > 0 And (nTasteCode = 44 Or nTasteCode = 46) Then
            ' Check für Komma in passender Dezimaltrennung
            e.KeyChar = ""
        Else
            ' Reached only when the text has no comma yet or the key is not a separator. A '.'
            ' (46) is turned into ',' (44), so both keys give the decimal comma. For example,
            ' typing 1 . 5 yields "1,5", and a further '.' or ',' is then refused by the branch
            ' above.
            If nTasteCode = 46 Then e.KeyChar = "," : nTasteCode = 44
            ' Digits, the comma, '-' and '+' fall through and keep the key. Any other character is
            ' replaced by overwriting e.KeyChar, and the handler leaves before the write-back.
            Select Case e.KeyChar
                Case "0"
                    nTasteCode = nTasteCode
                Case "1"
                Case "2"
                Case "3"
                Case "4"
                Case "5"
                Case "6"
                Case "7"
                Case "8"
                Case "9"
                Case "0"
                Case ","
                Case "-"
                Case "+"
                Case Else
                    e.KeyChar = ""
                    Exit Sub
            End Select
            ' Writes the possibly changed code back, so a typed '.' arrives in the box as ','.
            e.KeyChar = Chr(nTasteCode)
        End If
    End Sub
    '
    Private Sub txtB_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtB.TextChanged
        txtP01X.Text = "" : txtP01Y.Text = ""
        Call Variable_Loeschen() : Call Ableitungen_Loeschen()
    End Sub
    Private Sub txtB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)

        If nTasteCode = 13 Then ' Wechsel mit Return zum nächsten Eingabefeld
            ' Return continues the ring from txtB to txtC, and clearing txtC fires its reset the
            ' same way.
            txtC.Focus()
            txtC.Text = ""
            nTasteCode = 0
        ElseIf nTasteCode = 8 Then
            Exit Sub
        ElseIf nTasteCode = 3 Or nTasteCode = 22 Then
            Exit Sub
        ElseIf InStr(1, txtB.Text, ",") > 0 And (nTasteCode = 44 Or nTasteCode = 46) Then
            ' Check für Komma in passender Dezimaltrennung
            e.KeyChar = ""
        Else
            ' The same separator rule applies as in txtA: '.' becomes ',' and at most one comma is
            ' accepted per box.
            If nTasteCode = 46 Then e.KeyChar = "," : nTasteCode = 44
            Select Case e.KeyChar
                Case "0"
                    nTasteCode = nTasteCode
                Case "1"
                Case "2"
                Case "3"
                Case "4"
                Case "5"
                Case "6"
                Case "7"
                Case "8"
                Case "9"
                Case "0"
                Case ","
                Case "-"
                Case "+"
                Case Else
                    e.KeyChar = ""
                    Exit Sub
            End Select
            e.KeyChar = Chr(nTasteCode)
        End If
    End Sub
    '
    Private Sub txtC_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtC.TextChanged
        txtP01X.Text = "" : txtP01Y.Text = ""
        Call Variable_Loeschen() : Call Ableitungen_Loeschen()
    End Sub
    Private Sub txtC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtC.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)

        If nTasteCode = 13 Then ' Wechsel mit Return zum nächsten Eingabefeld
            ' Return moves on from txtC to txtD and empties it.
            txtD.Focus()
            txtD.Text = ""
            nTasteCode = 0
        ElseIf nTasteCode = 8 Then
            Exit Sub
        ElseIf nTasteCode = 3 Or nTasteCode = 22 Then
            Exit Sub
        ElseIf InStr(1, txtC.Text, ",") > 0 And (nTasteCode = 44 Or nTasteCode = 46) Then
            ' Check für Komma in passender Dezimaltrennung
            e.KeyChar = ""
        Else
            If nTasteCode = 46 Then e.KeyChar = "," : nTasteCode = 44
            Select Case e.KeyChar
                Case "0"
                    nTasteCode = nTasteCode
                Case "1"
                Case "2"
                Case "3"
                Case "4"
                Case "5"
                Case "6"
                Case "7"
                Case "8"
                Case "9"
                Case "0"
                Case ","
                Case "-"
                Case "+"
                Case Else
                    e.KeyChar = ""
                    Exit Sub
            End Select
            e.KeyChar = Chr(nTasteCode)
        End If
    End Sub
    '
    Private Sub txtD_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtD.TextChanged
        txtP01X.Text = "" : txtP01Y.Text = ""
        Call Variable_Loeschen() : Call Ableitungen_Loeschen()
    End Sub
    Private Sub txtD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtD.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)

        If nTasteCode = 13 Then ' Wechsel mit Return zum nächsten Eingabefeld
            ' Return moves on from txtD to txtE and empties it.
            txtE.Focus()
            txtE.Text = ""
            nTasteCode = 0
        ElseIf nTasteCode = 8 Then
            Exit Sub
        ElseIf nTasteCode = 3 Or nTasteCode = 22 Then
            Exit Sub
        ElseIf InStr(1, txtD.Text, ",") > 0 And (nTasteCode = 44 Or nTasteCode = 46) Then
            ' Check für Komma in passender Dezimaltrennung
            e.KeyChar = ""
        Else
            If nTasteCode = 46 Then e.KeyChar = "," : nTasteCode = 44
            Select Case e.KeyChar
                Case "0"
                    nTasteCode = nTasteCode
                Case "1"
                Case "2"
                Case "3"
                Case "4"
                Case "5"
                Case "6"
                Case "7"
                Case "8"
                Case "9"
                Case "0"
                Case ","
                Case "-"
                Case "+"
                Case Else
                    e.KeyChar = ""
                    Exit Sub
            End Select
            e.KeyChar = Chr(nTasteCode)
        End If
    End Sub
    '
    Private Sub txtE_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtE.TextChanged
        txtP01X.Text = "" : txtP01Y.Text = ""
        Call Variable_Loeschen() : Call Ableitungen_Loeschen()
    End Sub
    Private Sub txtE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtE.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)

        If nTasteCode = 13 Then ' Wechsel mit Return zum nächsten Eingabefeld
            ' From txtE, Return leaves the coefficients for the point field txtP01X. Clearing it
            ' there makes txtP01X_TextChanged put "0" into txtP01Y.
            txtP01X.Focus()
            txtP01X.Text = ""
            nTasteCode = 0
        ElseIf nTasteCode = 8 Then
            Exit Sub
        ElseIf nTasteCode = 3 Or nTasteCode = 22 Then
            Exit Sub
        ElseIf InStr(1, txtE.Text, ",") > 0 And (nTasteCode = 44 Or nTasteCode = 46) Then
            ' Check für Komma in passender Dezimaltrennung
            e.KeyChar = ""
        Else
            If nTasteCode = 46 Then e.KeyChar = "," : nTasteCode = 44
            Select Case e.KeyChar
                Case "0"
                    nTasteCode = nTasteCode
                Case "1"
                Case "2"
                Case "3"
                Case "4"
                Case "5"
                Case "6"
                Case "7"
                Case "8"
                Case "9"
                Case "0"
                Case ","
                Case "-"
                Case "+"
                Case Else
                    e.KeyChar = ""
                    Exit Sub
            End Select
            e.KeyChar = Chr(nTasteCode)
        End If
    End Sub

    ' txt-Postionen-Kontrolle
    Private Sub Variable_Loeschen()
        ' Falsche Daten aus disablen Feldern löschen
        dA = Nothing
        dB = Nothing
        dC = Nothing
        dD = Nothing
        dF = Nothing

        ' Hilfsgleichung
        hgA = Nothing
        hgB = Nothing
        hgC = Nothing
        hgD = Nothing
        ' ***************************************************** '
        ' **************Positionen zurücksetzen **************** '
        ' ***************************************************** '
        ' Zu löschende: txtNSt1,txtP02x/y,txtP03x/y,txtP04x/y,lblMMPE1/2/3/W1/Y,txtPE1/2/3,txtPW1/2,txtPY
        ' Kontrollwerte löschen
        txtNSt1.Text = ""
        ' Blanks every derived point box, so none keeps a value computed from the previous
        ' coefficients.
        txtP02X.Text = "" : txtP02Y.Text = ""
        txtP03X.Text = "" : txtP03Y.Text = ""
        txtP04X.Text = "" : txtP04Y.Text = ""

        ' The three PE coordinate pairs are emptied here, together with their lblMMPE labels at
        ' the end.
        txtPE1X.Text = "" : txtPE1Y.Text = ""
        txtPE2X.Text = "" : txtPE2Y.Text = ""
        txtPE3X.Text = "" : txtPE3Y.Text = ""

        ' The PW pairs and the PY pair are emptied in the same sweep, so no position box survives
        ' a coefficient change.
        txtPW1X.Text = "" : txtPW1Y.Text = ""
        txtPW2X.Text = "" : txtPW2Y.Text = ""

        txtPYX.Text = "" : txtPYY.Text = ""
        ' The labels are cleared along with the position boxes, so nothing on the form refers to
        ' the previous function.
        lblMMPE1.Text = "" : lblMMPE2.Text = "" : lblMMPE3.Text = ""
    End Sub
    ''' <summary>
    ''' Empties the four function boxes and txtHilfsgleichung. Each coefficient TextChanged handler
    ''' calls it right after Variable_Loeschen.
    ''' </summary>
    Private Sub Ableitungen_Loeschen()
        ' ************** Feld von Ableitungen löschen ********** '
        ' Antwortfunktionen löschen
        txtFKT1.Text = ""
        txtFKT2.Text = ""
        txtFKT3.Text = ""
        txtFKT4.Text = ""
        txtHilfsgleichung.Text = ""
    End Sub

    ' * Punkteaktionen *
    Private Sub txtP01X_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtP01X.TextChanged
        ' Any edit of the X coordinate resets Y to "0". This includes the clearing done by the
        ' coefficient handlers, which is why they blank Y only after X.
        txtP01Y.Text = "0"
    End Sub
    Private Sub txtP01X_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtP01X.KeyPress
        Dim nTasteCode As Integer

        nTasteCode = Asc(e.KeyChar)

        If nTasteCode = 13 Then ' Wechsel mit Return zum nächsten Eingabefeld
            ' Return closes the ring back to txtA. If txtA held text, clearing it fires its
            ' TextChanged handler, which also blanks txtP01X and txtP01Y.
            txtA.Focus()
            txtA.Text = ""
            nTasteCode = 0
        ElseIf nTasteCode = 8 Then
            Exit Sub
        ElseIf nTasteCode = 3 Or nTasteCode = 22 Then
            Exit Sub
        ElseIf InStr(1, txtP01X.Text, ",") > 0 And (nTasteCode = 44 Or nTasteCode = 46) Then
            ' Check für Komma in passender Dezimaltrennung
            e.KeyChar = ""
        Else
            ' The same '.' to ',' conversion and single-comma rule apply here as in the
            ' coefficient boxes.
            If nTasteCode = 46 Then e.KeyChar = "," : nTasteCode = 44
            Select Case e.KeyChar
                Case "0"
                    nTasteCode = nTasteCode
                Case "1"
                Case "2"
                Case "3"
                Case "4"
                Case "5"
                Case "6"
                Case "7"
                Case "8"
                Case "9"
                Case "0"
                Case ","
                Case "-"
                Case "+"
                ' '#' is accepted in this box in addition to the characters the coefficient boxes
                ' allow.
                Case "#"
                Case Else
                    e.KeyChar = ""
                    Exit Sub
            End Select
            e.KeyChar = Chr(nTasteCode)
        End If
    End Sub
    '
    Private Sub txtP01X_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtP01X.DoubleClick
        ' Replaces the whole formula box with a labelled value such as "P01X = 2,5", taken from
        ' the box as shown, comma included. The point handlers below do the same for their own
        ' boxes.
        txtF.Text = "P01X = " + txtP01X.Text
    End Sub
    Private Sub txtP01Y_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtP01Y.DoubleClick
        txtF.Text = "P01Y = " + txtP01Y.Text
    End Sub
    '
    Private Sub txtP02X_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtP02X.DoubleClick
        txtF.Text = "P02X = " + txtP02X.Text
    End Sub
    Private Sub txtP02Y_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtP02Y.DoubleClick
        txtF.Text = "P02Y = " + txtP02Y.Text
    End Sub
    '
    Private Sub txtP03X_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtP03X.DoubleClick
        txtF.Text = "P03X = " + txtP03X.Text
    End Sub
    Private Sub txtP03Y_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtP03Y.DoubleClick
        txtF.Text = "P03Y = " + txtP03Y.Text
    End Sub
    '
    Private Sub txtP04X_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtP04X.DoubleClick
        txtF.Text = "P04X = " + txtP04X.Text
    End Sub
    Private Sub txtP04Y_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtP04Y.DoubleClick
        txtF.Text = "P04Y = " + txtP04Y.Text
    End Sub
    '
    Private Sub btHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHelp.Click, btHilfe.Click
        ' Both help buttons share this handler. Show opens the default instance of frmHelpKD
        ' without blocking, so this form stays usable.
        frmHelpKD.Show()
    End Sub
    '
    Private Sub txtPW1X_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPW1X.DoubleClick
        txtF.Text = "PW1X = " + txtPW1X.Text
    End Sub
    Private Sub txtPW1Y_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPW1Y.DoubleClick
        txtF.Text = "PW1Y = " + txtPW1Y.Text
    End Sub
    Private Sub txtPW2X_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPW2X.DoubleClick
        txtF.Text = "PW2X = " + txtPW2X.Text
    End Sub
    Private Sub txtPW2Y_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPW2Y.DoubleClick
        txtF.Text = "PW2Y = " + txtPW2Y.Text
    End Sub
    '
    Private Sub txtPE1X_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPE1X.DoubleClick
        txtF.Text = "PE1X = " + txtPE1X.Text
    End Sub
    Private Sub txtPE1Y_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPE1Y.DoubleClick
        txtF.Text = "PE1Y = " + txtPE1Y.Text
    End Sub
    '
    Private Sub txtPE2X_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPE2X.DoubleClick
        txtF.Text = "PE2X = " + txtPE2X.Text
    End Sub
    Private Sub txtPE2Y_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPE2Y.DoubleClick
        txtF.Text = "PE2Y = " + txtPE2Y.Text
    End Sub
    '
    Private Sub txtPE3X_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPE3X.DoubleClick
        txtF.Text = "PE3X = " + txtPE3X.Text
    End Sub
    Private Sub txtPE3Y_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPE3Y.DoubleClick
        txtF.Text = "PE3Y = " + txtPE3Y.Text
    End Sub
    '
    Private Sub txtPYX_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPYX.DoubleClick
        txtF.Text = "PYX = " + txtPYX.Text
    End Sub
    Private Sub txtPYY_DblClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPYY.DoubleClick
        txtF.Text = "PYY = " + txtPYY.Text
    End Sub
    '
    Private Sub lblErgebnis_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblErgebnis.DoubleClick
        ' Copies the shown result into txtX so it can be used as the next input value.
        txtX.Text = lblErgebnis.Text
        ' The selection starts at the end of the copied text, which leaves the caret after the
        ' value.
        txtX.Select(Len(txtX.Text), 1)
    End Sub
End Class
