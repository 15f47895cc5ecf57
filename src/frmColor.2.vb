' Turns a grid of 57 colour swatch labels into a picker: clicking any swatch copies that label's
' BackColor into the form-level field colNew and mirrors it in the preview labels. Each handler
' runs the same five steps in the same order: store the colour, paint lblNew with it, write its
' name into lblNewName, set the caption in lblNewText, then show lblNewName. The handlers share no
' state besides colNew and those three preview labels, and none reads the previous selection.
' Whichever swatch was clicked last therefore wins, and after any click colNew and the preview
' always agree.
Partial Public Class frmColor
    Inherits System.Windows.Forms.Form

#Region "Hauptlabels"
    ''' <summary>
    ''' Handles clicks on the first swatch; the picked colour is read from the label itself at click
    ''' time, so recolouring lbl1 in the designer or at run time changes what is picked without
    ''' touching this code.
    ''' </summary>
    Private Sub lbl1_Click(sender As Object, e As EventArgs) Handles lbl1.Click
        ' colNew must be assigned first because the next three lines read the field rather than
        ' lbl1.BackColor; the field is also the only part of the selection that outlives this
        ' handler apart from the preview labels.
        colNew = lbl1.BackColor
        ' lblNew is the preview swatch and receives the same Color value, alpha included, so the
        ' preview always shows exactly what was stored.
        lblNew.BackColor = colNew
        ' Color.Name gives the known-colour name when the swatch uses one (a BackColor of
        ' Color.Red yields "Red"), but for a colour built from ARGB values it gives the lowercase
        ' hex ARGB digits, e.g. FromArgb(255, 51, 102, 153) shows as "ff336699".
        lblNewName.Text = colNew.Name
        ' The caption means "The following colour was chosen:" and is rewritten on every click, so
        ' no separate first-click step is needed; the same literal appears in every handler and
        ' must be edited in each to stay consistent.
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        ' Setting Visible to True is harmless when the name is already shown, so the handler needs
        ' no check for whether this is the first selection.
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Same five steps as lbl1_Click; a click here simply overwrites colNew and all three preview
    ''' labels, so no earlier selection is kept anywhere.
    ''' </summary>
    Private Sub lbl2_Click(sender As Object, e As EventArgs) Handles lbl2.Click
        colNew = lbl2.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Each handler reads its own label by name and ignores sender, so if this handler were
    ''' attached to another label it would still report lbl3's colour.
    ''' </summary>
    Private Sub lbl3_Click(sender As Object, e As EventArgs) Handles lbl3.Click
        colNew = lbl3.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' The Handles clause binds this method to lbl4's Click event; removing it leaves the swatch
    ''' visible but inert, and adding a new swatch needs a new label plus its own copy of these five
    ''' steps.
    ''' </summary>
    Private Sub lbl4_Click(sender As Object, e As EventArgs) Handles lbl4.Click
        colNew = lbl4.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl5_Click(sender As Object, e As EventArgs) Handles lbl5.Click
        colNew = lbl5.BackColor
        ' Setting BackColor makes the control repaint, and because all four property changes
        ' happen before the handler returns, the swatch, name and caption appear together in one
        ' repaint.
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl6_Click(sender As Object, e As EventArgs) Handles lbl6.Click
        colNew = lbl6.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' The seventh handler is bound to the control lb7, not lbl7; the Handles clause and the
    ''' control's name have to match, or the project will not compile.
    ''' </summary>
    Private Sub lb7_Click(sender As Object, e As EventArgs) Handles lb7.Click
        colNew = lb7.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl8_Click(sender As Object, e As EventArgs) Handles lbl8.Click
        ' Color equality also compares known-colour identity, so a colNew taken from a swatch set
        ' to Color.Red is not Equal to FromArgb(255, 0, 0) even though both draw the same pixels.
        colNew = lbl8.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl9_Click(sender As Object, e As EventArgs) Handles lbl9.Click
        colNew = lbl9.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Click handlers run on the UI thread one at a time, so colNew and the preview labels are
    ''' never updated by two handlers at once.
    ''' </summary>
    Private Sub lbl10_Click(sender As Object, e As EventArgs) Handles lbl10.Click
        colNew = lbl10.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl11_Click(sender As Object, e As EventArgs) Handles lbl11.Click
        colNew = lbl11.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl12_Click(sender As Object, e As EventArgs) Handles lbl12.Click
        colNew = lbl12.BackColor
        lblNew.BackColor = colNew
        ' If a swatch uses a system colour such as SystemColors.Control, Name returns "Control"
        ' and the stored colour keeps its system-colour identity rather than a fixed ARGB value.
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl13_Click(sender As Object, e As EventArgs) Handles lbl13.Click
        colNew = lbl13.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl14_Click(sender As Object, e As EventArgs) Handles lbl14.Click
        colNew = lbl14.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' No handler filters the colour: whatever BackColor the label carries, semi-transparent ones
    ''' included, becomes colNew unchanged.
    ''' </summary>
    Private Sub lbl15_Click(sender As Object, e As EventArgs) Handles lbl15.Click
        colNew = lbl15.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl16_Click(sender As Object, e As EventArgs) Handles lbl16.Click
        colNew = lbl16.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl17_Click(sender As Object, e As EventArgs) Handles lbl17.Click
        colNew = lbl17.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl18_Click(sender As Object, e As EventArgs) Handles lbl18.Click
        colNew = lbl18.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' A semi-transparent swatch such as FromArgb(128, 255, 0, 0) is shown in lblNewName as
    ''' "80ff0000", the alpha byte leading the hex digits.
    ''' </summary>
    Private Sub lbl19_Click(sender As Object, e As EventArgs) Handles lbl19.Click
        colNew = lbl19.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl20_Click(sender As Object, e As EventArgs) Handles lbl20.Click
        colNew = lbl20.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl21_Click(sender As Object, e As EventArgs) Handles lbl21.Click
        colNew = lbl21.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl22_Click(sender As Object, e As EventArgs) Handles lbl22.Click
        colNew = lbl22.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl23_Click(sender As Object, e As EventArgs) Handles lbl23.Click
        colNew = lbl23.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Clicking the same swatch twice leaves colNew and the preview in the same state as after the
    ''' first click.
    ''' </summary>
    Private Sub lbl24_Click(sender As Object, e As EventArgs) Handles lbl24.Click
        colNew = lbl24.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl25_Click(sender As Object, e As EventArgs) Handles lbl25.Click
        colNew = lbl25.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl26_Click(sender As Object, e As EventArgs) Handles lbl26.Click
        colNew = lbl26.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl27_Click(sender As Object, e As EventArgs) Handles lbl27.Click
        colNew = lbl27.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl28_Click(sender As Object, e As EventArgs) Handles lbl28.Click
        colNew = lbl28.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Color is a value type, so colNew holds its own copy; a later change to lbl29.BackColor does
    ''' not alter colNew until the swatch is clicked again.
    ''' </summary>
    Private Sub lbl29_Click(sender As Object, e As EventArgs) Handles lbl29.Click
        colNew = lbl29.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl30_Click(sender As Object, e As EventArgs) Handles lbl30.Click
        colNew = lbl30.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl31_Click(sender As Object, e As EventArgs) Handles lbl31.Click
        colNew = lbl31.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl32_Click(sender As Object, e As EventArgs) Handles lbl32.Click
        colNew = lbl32.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl33_Click(sender As Object, e As EventArgs) Handles lbl33.Click
        colNew = lbl33.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Apart from the label it reads, this body matches every other handler; any change to the
    ''' selection steps has to be made in all 57 to keep the swatches behaving alike.
    ''' </summary>
    Private Sub lbl34_Click(sender As Object, e As EventArgs) Handles lbl34.Click
        colNew = lbl34.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl35_Click(sender As Object, e As EventArgs) Handles lbl35.Click
        colNew = lbl35.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl36_Click(sender As Object, e As EventArgs) Handles lbl36.Click
        colNew = lbl36.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl37_Click(sender As Object, e As EventArgs) Handles lbl37.Click
        colNew = lbl37.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl38_Click(sender As Object, e As EventArgs) Handles lbl38.Click
        colNew = lbl38.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' The name label takes colNew.Name as is, so its text length varies from short known names to
    ''' eight hex digits.
    ''' </summary>
    Private Sub lbl39_Click(sender As Object, e As EventArgs) Handles lbl39.Click
        colNew = lbl39.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl40_Click(sender As Object, e As EventArgs) Handles lbl40.Click
        colNew = lbl40.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl41_Click(sender As Object, e As EventArgs) Handles lbl41.Click
        colNew = lbl41.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl42_Click(sender As Object, e As EventArgs) Handles lbl42.Click
        colNew = lbl42.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl43_Click(sender As Object, e As EventArgs) Handles lbl43.Click
        colNew = lbl43.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' The caption is reassigned here even though it never varies, so its text does not depend on
    ''' which swatch happened to be clicked first.
    ''' </summary>
    Private Sub lbl44_Click(sender As Object, e As EventArgs) Handles lbl44.Click
        colNew = lbl44.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl45_Click(sender As Object, e As EventArgs) Handles lbl45.Click
        colNew = lbl45.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl46_Click(sender As Object, e As EventArgs) Handles lbl46.Click
        colNew = lbl46.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl47_Click(sender As Object, e As EventArgs) Handles lbl47.Click
        colNew = lbl47.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl48_Click(sender As Object, e As EventArgs) Handles lbl48.Click
        colNew = lbl48.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' As with every swatch, colNew only changes through a click, so the field keeps its prior
    ''' value until the user picks a colour.
    ''' </summary>
    Private Sub lbl49_Click(sender As Object, e As EventArgs) Handles lbl49.Click
        colNew = lbl49.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl50_Click(sender As Object, e As EventArgs) Handles lbl50.Click
        colNew = lbl50.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl51_Click(sender As Object, e As EventArgs) Handles lbl51.Click
        colNew = lbl51.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl52_Click(sender As Object, e As EventArgs) Handles lbl52.Click
        colNew = lbl52.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl53_Click(sender As Object, e As EventArgs) Handles lbl53.Click
        colNew = lbl53.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Reads lbl54.BackColor at click time, so any run-time recolouring of this label is reflected
    ''' in the next selection.
    ''' </summary>
    Private Sub lbl54_Click(sender As Object, e As EventArgs) Handles lbl54.Click
        colNew = lbl54.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl55_Click(sender As Object, e As EventArgs) Handles lbl55.Click
        colNew = lbl55.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl56_Click(sender As Object, e As EventArgs) Handles lbl56.Click
        colNew = lbl56.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Last swatch handler; a click here leaves colNew equal to lbl57.BackColor until another
    ''' swatch is clicked.
    ''' </summary>
    Private Sub lbl57_Click(sender As Object, e As EventArgs) Handles lbl57.Click
        colNew = lbl57.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

#End Region


End Class
