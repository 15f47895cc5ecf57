' Part of a Windows Forms form that screens the function text typed into txtFKT1 before it is
' used. Pruefung looks for thirteen uppercase letters in that text. If any one of them appears, it
' hides the point labels P0 to P33, the X and Y text boxes for the P0, PE, PW and PY points, and
' the three MMPE labels, and sets bolPruefung to False. Otherwise it shows the same controls and
' leaves bolPruefung True. The flag reflects only the latest call, so code that reads bolPruefung
' depends on Pruefung having run after the input last changed.
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

#Region "Deklarationen"

#End Region

#Region "Allgemeine Funktionen"
    ''' <summary>
    ''' Takes no arguments and returns nothing; its outcome is held in bolPruefung and in the
    ''' Visible state of the controls. Both branches work on the same list of controls, so a control
    ''' added to one branch also needs adding to the other.
    ''' </summary>
    Private Sub Pruefung()
        'Hier wird geprüft, ob eine zulässige Eingabe gemacht wurde
        'Wenn dies nicht der Fall ist, wird die Eignung des Programmes verneint

        bolPruefung = True 'Prüfung ist erfüllt, dann...
        ' The helper equation box is cleared on every call, whether the input passes or not.
        Me.txtHilfsgleichung.Text = "" 'ebenso...

        If InStr(1, Me.txtFKT1.Text, "A") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "B") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "E") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "F") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "G") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "L") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "N") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "O") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "R") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "P") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "I") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "T") <> Nothing _
        Or InStr(1, Me.txtFKT1.Text, "S") <> Nothing Then

            ' For rejected input, every point label is hidden so that no result fields are offered
            ' for a function that is not accepted.
            Me.lblP0.Visible = False
            Me.lblP1.Visible = False
            Me.lblP2.Visible = False
            Me.lblP3.Visible = False
            Me.lblP4.Visible = False
            Me.lblP5.Visible = False
            Me.lblP6.Visible = False
            Me.lblP7.Visible = False
            Me.lblP8.Visible = False
            Me.lblP9.Visible = False
            Me.lblP10.Visible = False
            Me.lblP11.Visible = False
            Me.lblP12.Visible = False
            Me.lblP13.Visible = False
            Me.lblP14.Visible = False
            Me.lblP15.Visible = False
            Me.lblP16.Visible = False
            Me.lblP17.Visible = False
            Me.lblP18.Visible = False
            Me.lblP19.Visible = False
            Me.lblP20.Visible = False
            Me.lblP21.Visible = False
            Me.lblP22.Visible = False
            Me.lblP23.Visible = False
            Me.lblP24.Visible = False
            Me.lblP25.Visible = False
            Me.lblP26.Visible = False
            Me.lblP27.Visible = False
            Me.lblP28.Visible = False
            Me.lblP29.Visible = False
            Me.lblP30.Visible = False
            Me.lblP31.Visible = False
            Me.lblP32.Visible = False
            Me.lblP33.Visible = False
            ' The X and Y boxes are hidden in pairs, one pair per point.
            Me.txtP01X.Visible = False
            Me.txtP01Y.Visible = False
            Me.txtP02X.Visible = False
            Me.txtP02Y.Visible = False
            Me.txtP03X.Visible = False
            Me.txtP03Y.Visible = False
            Me.txtP04X.Visible = False
            Me.txtP04Y.Visible = False
            Me.txtPE1X.Visible = False
            Me.txtPE1Y.Visible = False
            Me.txtPE2X.Visible = False
            Me.txtPE2Y.Visible = False
            Me.txtPE3X.Visible = False
            Me.txtPE3Y.Visible = False
            Me.txtPW1X.Visible = False
            Me.txtPW1Y.Visible = False
            Me.txtPW2X.Visible = False
            Me.txtPW2Y.Visible = False
            Me.txtPYX.Visible = False
            Me.txtPYY.Visible = False
            Me.lblMMPE1.Visible = False
            Me.lblMMPE2.Visible = False
            Me.lblMMPE3.Visible = False

            ' The flag is cleared after the controls are hidden; this is the only place in the
            ' routine that sets it to False.
            Me.bolPruefung = False

        Else
            ' This test is the exact opposite of the one above, so it is true whenever the Else
            ' branch is reached, and the controls are always shown here.
            If InStr(1, Me.txtFKT1.Text, "A") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "B") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "E") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "F") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "G") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "L") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "N") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "O") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "R") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "P") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "I") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "T") = Nothing _
            And InStr(1, Me.txtFKT1.Text, "S") = Nothing Then

                ' Shows the same labels that the rejection branch hides, restoring them after an
                ' earlier rejected input.
                Me.lblP0.Visible = True
                Me.lblP1.Visible = True
                Me.lblP2.Visible = True
                Me.lblP3.Visible = True
                Me.lblP4.Visible = True
                Me.lblP5.Visible = True
                Me.lblP6.Visible = True
                Me.lblP7.Visible = True
                Me.lblP8.Visible = True
                Me.lblP9.Visible = True
                Me.lblP10.Visible = True
                Me.lblP11.Visible = True
                Me.lblP12.Visible = True
                Me.lblP13.Visible = True
                Me.lblP14.Visible = True
                Me.lblP15.Visible = True
                Me.lblP16.Visible = True
                Me.lblP17.Visible = True
                Me.lblP18.Visible = True
                Me.lblP19.Visible = True
                Me.lblP20.Visible = True
                Me.lblP21.Visible = True
                Me.lblP22.Visible = True
                Me.lblP23.Visible = True
                Me.lblP24.Visible = True
                Me.lblP25.Visible = True
                Me.lblP26.Visible = True
                Me.lblP27.Visible = True
                Me.lblP28.Visible = True
                Me.lblP29.Visible = True
                Me.lblP30.Visible = True
                Me.lblP31.Visible = True
                Me.lblP32.Visible = True
                Me.lblP33.Visible = True
                Me.txtP01X.Visible = True
                Me.txtP01Y.Visible = True
                Me.txtP02X.Visible = True
                Me.txtP02Y.Visible = True
                Me.txtP03X.Visible = True
                Me.txtP03Y.Visible = True
                Me.txtP04X.Visible = True
                Me.txtP04Y.Visible = True
                Me.txtPE1X.Visible = True
                Me.txtPE1Y.Visible = True
                Me.txtPE2X.Visible = True
                Me.txtPE2Y.Visible = True
                Me.txtPE3X.Visible = True
                Me.txtPE3Y.Visible = True
                Me.txtPW1X.Visible = True
                Me.txtPW1Y.Visible = True
                Me.txtPW2X.Visible = True
                Me.txtPW2Y.Visible = True
                Me.txtPYX.Visible = True
                Me.txtPYY.Visible = True
                Me.lblMMPE1.Visible = True
                Me.lblMMPE2.Visible = True
                Me.lblMMPE3.Visible = True

                ' This is the same value the flag was given at the start of the routine.
                Me.bolPruefung = True

            End If
        End If

    End Sub

#End Region
End Class
