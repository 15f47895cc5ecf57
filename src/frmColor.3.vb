Partial Public Class frmColor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every swatch handler from lbl58_Click to lbl140_Click runs the same five steps. They differ
    ''' only in which label's BackColor they read. A change to how a selection is stored or shown
    ''' has to be made in all 83 handlers, or some swatches will behave differently from the rest.
    ''' </summary>
    Private Sub lbl58_Click(sender As Object, e As EventArgs) Handles lbl58.Click
        ' The colour comes from lbl58 by field name, not from sender. So this handler reports
        ' lbl58's colour even if its Handles clause is extended to another control. The palette is
        ' whatever BackColor each swatch label holds at the moment of the click. Retinting a
        ' swatch changes what gets stored here without any edit to the handler.
        colNew = lbl58.BackColor
        ' The preview keeps this colour until another swatch is clicked. Clicking the same swatch
        ' twice leaves the preview, colNew and the name unchanged.
        lblNew.BackColor = colNew
        ' For a known colour, Color.Name gives its name, such as "Red" or a system colour name
        ' such as "Control". For a colour built from ARGB values it gives hex digits instead. For
        ' example, Color.FromArgb(255, 18, 52, 86) shows as "ff123456". The name field can
        ' therefore show a hex code rather than a word, depending on how the swatch's BackColor
        ' was set.
        lblNewName.Text = colNew.Name
        ' The caption text is identical for every swatch. A second or later click changes only the
        ' preview colour and the name, not the caption. The caption is set on every click rather
        ' than once, so it reads the same no matter which swatch is clicked first.
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        ' Visible is switched on after Text has been set, so the name field never appears showing
        ' the previous colour's name. No handler here sets Visible back to False. Once any swatch
        ' has been clicked, the name stays shown for as long as the form exists.
        lblNewName.Visible = True
    End Sub

    Private Sub lbl59_Click(sender As Object, e As EventArgs) Handles lbl59.Click
        ' colNew is the only place a pick is kept, and every swatch handler overwrites it. After
        ' clicks on lbl59 and then lbl61, it holds lbl61's colour alone. No trace of the earlier
        ' pick is left anywhere on the form.
        colNew = lbl59.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl60_Click(sender As Object, e As EventArgs) Handles lbl60.Click
        colNew = lbl60.BackColor
        ' The preview is filled from colNew, not from a second read of lbl60.BackColor. The colour
        ' shown is therefore the stored copy itself, the same one the name below is taken from.
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl61_Click(sender As Object, e As EventArgs) Handles lbl61.Click
        ' Color is a structure, so this line copies the ARGB value and the name into colNew.
        ' Retinting lbl61 later leaves colNew as it was until lbl61 is clicked again.
        colNew = lbl61.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl62_Click(sender As Object, e As EventArgs) Handles lbl62.Click
        colNew = lbl62.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl63_Click(sender As Object, e As EventArgs) Handles lbl63.Click
        ' BackColor is an ambient property. A swatch whose BackColor was never set reports its
        ' parent's colour. Clicking it stores the container's colour, for example Control while
        ' that parent keeps the default form colour.
        colNew = lbl63.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl64_Click(sender As Object, e As EventArgs) Handles lbl64.Click
        colNew = lbl64.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl65_Click(sender As Object, e As EventArgs) Handles lbl65.Click
        ' Setting a swatch's BackColor to Color.Empty resets it to the inherited colour rather
        ' than storing Empty. The value read here is therefore never Color.Empty.
        colNew = lbl65.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl66_Click(sender As Object, e As EventArgs) Handles lbl66.Click
        colNew = lbl66.BackColor
        lblNew.BackColor = colNew
        ' FromArgb never looks up a name. A swatch set to Color.FromArgb(0, 128, 0) shows
        ' "ff008000", because the three-argument form fills alpha with 255. One set to Color.Green
        ' shows "Green", though both paint the same green.
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl67_Click(sender As Object, e As EventArgs) Handles lbl67.Click
        colNew = lbl67.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl68_Click(sender As Object, e As EventArgs) Handles lbl68.Click
        colNew = lbl68.BackColor
        lblNew.BackColor = colNew
        ' colNew.IsKnownColor tells in advance which kind of text appears here. It is True for
        ' values such as Color.Red or SystemColors.Control, which show a word, and False for
        ' FromArgb values, which show hex digits.
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl69_Click(sender As Object, e As EventArgs) Handles lbl69.Click
        colNew = lbl69.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl70_Click(sender As Object, e As EventArgs) Handles lbl70.Click
        colNew = lbl70.BackColor
        ' Control.BackColor throws ArgumentException for a colour with alpha below 255 when the
        ' control does not support transparent back colours. Should that happen here, colNew would
        ' already hold the new pick while the name, caption and preview kept the old one.
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl71_Click(sender As Object, e As EventArgs) Handles lbl71.Click
        colNew = lbl71.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl72_Click(sender As Object, e As EventArgs) Handles lbl72.Click
        colNew = lbl72.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        ' The caption is German for "The following colour was chosen:". It is typed out as a
        ' literal in each handler rather than taken from one constant or resource, so new wording
        ' has to reach every copy.
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl73_Click(sender As Object, e As EventArgs) Handles lbl73.Click
        colNew = lbl73.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl74_Click(sender As Object, e As EventArgs) Handles lbl74.Click
        ' Neither sender nor e is read. Calling lbl74_Click(Nothing, EventArgs.Empty) from other
        ' code therefore selects lbl74's colour exactly as a mouse click would.
        colNew = lbl74.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl75_Click(sender As Object, e As EventArgs) Handles lbl75.Click
        colNew = lbl75.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl76_Click(sender As Object, e As EventArgs) Handles lbl76.Click
        colNew = lbl76.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        ' Setting Visible to True when it is already True changes nothing and raises no
        ' VisibleChanged event. From the second click on, this line has no effect.
        lblNewName.Visible = True
    End Sub

    Private Sub lbl77_Click(sender As Object, e As EventArgs) Handles lbl77.Click
        colNew = lbl77.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl78_Click(sender As Object, e As EventArgs) Handles lbl78.Click
        ' The label read on this line must be the one named in the Handles clause, which also
        ' needs it declared WithEvents. If the two disagree, clicking one swatch stores the colour
        ' of another.
        colNew = lbl78.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl79_Click(sender As Object, e As EventArgs) Handles lbl79.Click
        colNew = lbl79.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl80_Click(sender As Object, e As EventArgs) Handles lbl80.Click
        colNew = lbl80.BackColor
        lblNew.BackColor = colNew
        ' Text raises TextChanged only when the new string differs. Moving from one Red swatch to
        ' another Red swatch leaves the text as "Red" and raises nothing, though colNew was
        ' written again.
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl81_Click(sender As Object, e As EventArgs) Handles lbl81.Click
        colNew = lbl81.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl82_Click(sender As Object, e As EventArgs) Handles lbl82.Click
        ' Labels cannot take the keyboard focus, so Tab and Enter never reach a swatch. This
        ' handler runs on a mouse click on lbl82 or on a direct call, not on a key press.
        colNew = lbl82.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl83_Click(sender As Object, e As EventArgs) Handles lbl83.Click
        colNew = lbl83.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl84_Click(sender As Object, e As EventArgs) Handles lbl84.Click
        colNew = lbl84.BackColor
        lblNew.BackColor = colNew
        ' Hex names are lowercase, with the alpha byte first. A half-transparent swatch made with
        ' Color.FromArgb(128, 0, 0, 255) shows "800000ff" here, where 80 is the alpha of 128.
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl85_Click(sender As Object, e As EventArgs) Handles lbl85.Click
        colNew = lbl85.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl86_Click(sender As Object, e As EventArgs) Handles lbl86.Click
        colNew = lbl86.BackColor
        ' For such a swatch the preview is painted over whatever lies behind lblNew. It can then
        ' look different from the swatch itself when the two sit on different backgrounds.
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl87_Click(sender As Object, e As EventArgs) Handles lbl87.Click
        colNew = lbl87.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl88_Click(sender As Object, e As EventArgs) Handles lbl88.Click
        ' Clicks are handled one at a time on the form's thread. All five steps of one handler
        ' finish before the next swatch click is processed, so the preview, the name and colNew
        ' never mix two picks.
        colNew = lbl88.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl89_Click(sender As Object, e As EventArgs) Handles lbl89.Click
        colNew = lbl89.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl90_Click(sender As Object, e As EventArgs) Handles lbl90.Click
        colNew = lbl90.BackColor
        ' The setter raises BackColorChanged only when the colour differs. Child controls of
        ' lblNew that have no BackColor of their own take on the new colour too, because the
        ' property is ambient.
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl91_Click(sender As Object, e As EventArgs) Handles lbl91.Click
        colNew = lbl91.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl92_Click(sender As Object, e As EventArgs) Handles lbl92.Click
        ' A swatch set to Color.Transparent stores alpha 0 and the name "Transparent". Where
        ' lblNew accepts it, the preview shows the background behind lblNew instead of a solid
        ' fill.
        colNew = lbl92.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl93_Click(sender As Object, e As EventArgs) Handles lbl93.Click
        colNew = lbl93.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl94_Click(sender As Object, e As EventArgs) Handles lbl94.Click
        colNew = lbl94.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        ' Nothing is repainted until the handler returns. The new preview colour, name, caption
        ' and visibility therefore reach the screen together in a single paint.
        lblNewName.Visible = True
    End Sub

    Private Sub lbl95_Click(sender As Object, e As EventArgs) Handles lbl95.Click
        colNew = lbl95.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl96_Click(sender As Object, e As EventArgs) Handles lbl96.Click
        colNew = lbl96.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        ' Visible reads back False while any container of lblNewName is hidden, even after this
        ' line. The name then appears as soon as that container is shown.
        lblNewName.Visible = True
    End Sub

    Private Sub lbl97_Click(sender As Object, e As EventArgs) Handles lbl97.Click
        colNew = lbl97.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl98_Click(sender As Object, e As EventArgs) Handles lbl98.Click
        ' A system colour stored in colNew, such as SystemColors.Control, keeps its name but
        ' resolves its value at each use. colNew.ToArgb() can therefore return a different number
        ' after the Windows colour scheme changes while the form is open.
        colNew = lbl98.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl99_Click(sender As Object, e As EventArgs) Handles lbl99.Click
        colNew = lbl99.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl100_Click(sender As Object, e As EventArgs) Handles lbl100.Click
        colNew = lbl100.BackColor
        lblNew.BackColor = colNew
        ' The name "Control" is the same on every machine, yet the colour behind it follows each
        ' machine's colour scheme. The same text here can therefore come with different preview
        ' colours.
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl101_Click(sender As Object, e As EventArgs) Handles lbl101.Click
        ' Colour equality counts how a value was made. Color.Red = Color.FromArgb(255, 255, 0, 0)
        ' is False, though ToArgb gives -65536 for both. Code comparing colNew with a fixed colour
        ' sees that difference.
        colNew = lbl101.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl102_Click(sender As Object, e As EventArgs) Handles lbl102.Click
        colNew = lbl102.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl103_Click(sender As Object, e As EventArgs) Handles lbl103.Click
        colNew = lbl103.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        ' No handler here changes lblNewText's visibility. The caption label shows whatever text
        ' it started with until the first click replaces it.
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl104_Click(sender As Object, e As EventArgs) Handles lbl104.Click
        colNew = lbl104.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl105_Click(sender As Object, e As EventArgs) Handles lbl105.Click
        colNew = lbl105.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl106_Click(sender As Object, e As EventArgs) Handles lbl106.Click
        ' Storing colNew as a number loses its name. Color.FromArgb(255, 18, 52, 86).ToArgb() is
        ' -15584170 and Color.Red.ToArgb() is -65536, but Color.FromArgb(-65536) shows "ffff0000"
        ' here, not "Red".
        colNew = lbl106.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl107_Click(sender As Object, e As EventArgs) Handles lbl107.Click
        colNew = lbl107.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl108_Click(sender As Object, e As EventArgs) Handles lbl108.Click
        ' A disabled or hidden swatch raises no Click. Turning off lbl108's Enabled or Visible
        ' takes it out of the palette without any change to this handler.
        colNew = lbl108.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl109_Click(sender As Object, e As EventArgs) Handles lbl109.Click
        colNew = lbl109.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl110_Click(sender As Object, e As EventArgs) Handles lbl110.Click
        colNew = lbl110.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl111_Click(sender As Object, e As EventArgs) Handles lbl111.Click
        ' Because the read happens at click time, a swatch that inherits its parent's colour
        ' follows that parent. After the parent is recoloured, clicking lbl111 stores the new
        ' parent colour.
        colNew = lbl111.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl112_Click(sender As Object, e As EventArgs) Handles lbl112.Click
        colNew = lbl112.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl113_Click(sender As Object, e As EventArgs) Handles lbl113.Click
        colNew = lbl113.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl114_Click(sender As Object, e As EventArgs) Handles lbl114.Click
        ' A Color field that was never assigned holds Color.Empty. Since BackColor never returns
        ' Empty, each handler here leaves colNew.IsEmpty False after it runs.
        colNew = lbl114.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl115_Click(sender As Object, e As EventArgs) Handles lbl115.Click
        colNew = lbl115.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl116_Click(sender As Object, e As EventArgs) Handles lbl116.Click
        colNew = lbl116.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl117_Click(sender As Object, e As EventArgs) Handles lbl117.Click
        ' colNew is a plain field, so writing it raises no event. Code that must react to a pick
        ' has to be called from these handlers or read colNew afterwards.
        colNew = lbl117.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl118_Click(sender As Object, e As EventArgs) Handles lbl118.Click
        colNew = lbl118.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl119_Click(sender As Object, e As EventArgs) Handles lbl119.Click
        colNew = lbl119.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl120_Click(sender As Object, e As EventArgs) Handles lbl120.Click
        colNew = lbl120.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl121_Click(sender As Object, e As EventArgs) Handles lbl121.Click
        colNew = lbl121.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        ' The ä in the caption is kept only if the source file is read in the encoding it was
        ' saved in. A re-save in another encoding can change that character in all 83 copies at
        ' once.
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl122_Click(sender As Object, e As EventArgs) Handles lbl122.Click
        colNew = lbl122.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl123_Click(sender As Object, e As EventArgs) Handles lbl123.Click
        colNew = lbl123.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl124_Click(sender As Object, e As EventArgs) Handles lbl124.Click
        colNew = lbl124.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl125_Click(sender As Object, e As EventArgs) Handles lbl125.Click
        ' Two swatches that hold the same colour produce identical colNew values, so colNew cannot
        ' tell which label was clicked.
        colNew = lbl125.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl126_Click(sender As Object, e As EventArgs) Handles lbl126.Click
        colNew = lbl126.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl127_Click(sender As Object, e As EventArgs) Handles lbl127.Click
        colNew = lbl127.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl128_Click(sender As Object, e As EventArgs) Handles lbl128.Click
        colNew = lbl128.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl129_Click(sender As Object, e As EventArgs) Handles lbl129.Click
        colNew = lbl129.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl130_Click(sender As Object, e As EventArgs) Handles lbl130.Click
        ' Every step after this first line works from colNew. A change to how the colour is chosen
        ' therefore only needs this line altered in each handler, while the other four stay as
        ' written.
        colNew = lbl130.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl131_Click(sender As Object, e As EventArgs) Handles lbl131.Click
        colNew = lbl131.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl132_Click(sender As Object, e As EventArgs) Handles lbl132.Click
        colNew = lbl132.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl133_Click(sender As Object, e As EventArgs) Handles lbl133.Click
        colNew = lbl133.BackColor
        lblNew.BackColor = colNew
        ' Name is read from colNew at the moment of the click. A later change to the swatch's
        ' colour does not update this text, which keeps the name from the last click.
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl134_Click(sender As Object, e As EventArgs) Handles lbl134.Click
        colNew = lbl134.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl135_Click(sender As Object, e As EventArgs) Handles lbl135.Click
        colNew = lbl135.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl136_Click(sender As Object, e As EventArgs) Handles lbl136.Click
        colNew = lbl136.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl137_Click(sender As Object, e As EventArgs) Handles lbl137.Click
        colNew = lbl137.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl138_Click(sender As Object, e As EventArgs) Handles lbl138.Click
        colNew = lbl138.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    Private Sub lbl139_Click(sender As Object, e As EventArgs) Handles lbl139.Click
        colNew = lbl139.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' lbl140 is the highest-numbered swatch. Its handler follows the same steps as lbl58_Click,
    ''' and a change made there must be made here as well.
    ''' </summary>
    Private Sub lbl140_Click(sender As Object, e As EventArgs) Handles lbl140.Click
        ' Counting lbl58 through lbl140 gives 140 − 58 + 1 = 83 handlers, the number every shared
        ' change has to reach.
        colNew = lbl140.BackColor
        lblNew.BackColor = colNew
        lblNewName.Text = colNew.Name
        lblNewText.Text = "Folgende Farbe wurde gewählt:"
        ' This is the last step here as in every other handler. A click on lbl140 leaves the form
        ' in the same state as a click on any swatch of the same colour.
        lblNewName.Visible = True
    End Sub
End Class
