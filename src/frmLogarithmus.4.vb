Partial Public Class frmLogarithmus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the horizontal grid for the vertical scale named in txtIY1, at the density given in
    ''' txtYA, and writes the matching axis values into the six y labels. The grid assumes a plot
    ''' height of 429 pixels with y growing downward. The bottom of the range is at y 429 and the
    ''' top at y 0, and neither edge line is drawn here. Every handled branch writes all six labels,
    ''' so no label keeps text from a previous scale.
    ''' </summary>
    Private Sub YLinien()
        ' Zeichnung is the single Graphics object for the whole routine. Every grid line of every
        ' scale is drawn through it, and both exits dispose it: the Case Else path and the path
        ' after Lagefehler.
        Dim Zeichnung As Graphics
        ' One Pen serves every line of a call. Its Width switches between fine grid lines, the
        ' zero axis and decade boundaries, so each DrawLine uses the width last assigned before
        ' it. Moving a DrawLine past a width assignment changes how heavy that line looks.
        Dim myPen As Pen
        ' CreateGraphics draws straight onto the label's current surface and keeps nothing. When
        ' lblBG repaints, the grid is gone until this routine runs again.
        Zeichnung = lblBG.CreateGraphics
        myPen = New Pen(Color.Black)
        ' The handler is set only after the Graphics and the Pen exist, so a failure in
        ' CreateGraphics or in the Pen constructor is not sent to Lagefehler. From here on, any
        ' error in a DrawLine call or a label update skips the rest of its branch and jumps to the
        ' XminXmaxYminYmax call, leaving whatever lines and labels were already done.
        On Error GoTo Lagefehler
        myPen.Width = 2
        ' The grid colour comes from the background of lblFHA, so changing that BackColor
        ' recolours the grid on the next draw. Width 2 is only the starting width; each scale
        ' branch lowers it to 1 before drawing its fine lines.
        myPen.Color = lblFHA.BackColor
        ' Spaces are removed from the scale entry before matching, so "0 - 1 lin" and "0-1lin"
        ' select the same branch. Nothing else is normalised, so the rest must match a list entry
        ' as written, including the comma as decimal separator.
        Select Case (Replace(txtIY1.Text, " ", ""))
            ' On this scale a value v sits at y = 429 − 429 × v. For example, 0,3 lands at 429 −
            ' 128.7 = 300.3. The DrawLine literals are these results written out, not computed at
            ' run time, so a different plot height means editing every coordinate in every branch.
            Case "0-1lin"
                ' Fine grid lines use width 1. Scales with an axis or decade lines switch to a
                ' heavier pen for those afterwards.
                myPen.Width = 1
                ' txtYA is compared exactly, without trimming. Only "1", "2", "5" and "10" are
                ' handled, and this holds for every scale below. Any other text matches no case:
                ' no lines are drawn, the six labels keep their previous text, and the routine
                ' still goes on to XminXmaxYminYmax.
                Select Case txtYA.Text
                    Case "1"
                        ' Linear scale: 429 pixels over 10 steps gives 42.9 pixels per step.
                        ' Density 1 draws all nine inner lines, from 386.1 (value 0,1) up to 42.9
                        ' (value 0,9).
                        Zeichnung.DrawLine(myPen, 0, 386.1F, 429, 386.1F)
                        ' Each grid line spans x 0 to x 429, the same extent as the vertical
                        ' range, so the grid fills a 429 by 429 pixel area starting at the
                        ' surface's top-left corner.
                        Zeichnung.DrawLine(myPen, 0, 343.2F, 429, 343.2F)
                        Zeichnung.DrawLine(myPen, 0, 300.3F, 429, 300.3F)
                        Zeichnung.DrawLine(myPen, 0, 257.4F, 429, 257.4F)
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)
                        Zeichnung.DrawLine(myPen, 0, 171.6F, 429, 171.6F)
                        Zeichnung.DrawLine(myPen, 0, 128.7F, 429, 128.7F)
                        Zeichnung.DrawLine(myPen, 0, 85.8F, 429, 85.8F)
                        ' 42.9 is the top inner line, value 0,9. The value 1 would fall at y 0,
                        ' the top edge, which this routine leaves undrawn.
                        Zeichnung.DrawLine(myPen, 0, 42.9F, 429, 42.9F)

                        ' lblY0 gets text only on -10-+100lin and -100-+1000lin, where zero lies
                        ' at y 390. On every other scale it is blank, and where zero is the bottom
                        ' value, lblYmin shows it instead.
                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        ' lblY13 and lblY23 receive text only in the three-decade log branches,
                        ' where they name the boundaries at y 286 and y 143. Every other branch
                        ' clears them, so an earlier three-decade label does not linger.
                        lblY13.Text = ""
                        ' The label texts are fixed strings with a comma as decimal separator.
                        ' They look the same under any culture, because nothing here formats a
                        ' number.
                        lblYhalb.Text = "0,5"
                        lblY23.Text = ""
                        ' lblYmax names the value at the top edge, y 0, and lblYmin the value at
                        ' the bottom edge, y 429. This routine draws no line at either edge.
                        lblYmax.Text = "1"
                    Case "2"
                        ' Density 2 keeps every second line: 343.2, 257.4, 171.6 and 85.8, which
                        ' are the values 0,2, 0,4, 0,6 and 0,8. The middle label is blank because
                        ' no line is drawn at the midpoint.
                        Zeichnung.DrawLine(myPen, 0, 343.2F, 429, 343.2F)
                        Zeichnung.DrawLine(myPen, 0, 257.4F, 429, 257.4F)
                        Zeichnung.DrawLine(myPen, 0, 171.6F, 429, 171.6F)
                        Zeichnung.DrawLine(myPen, 0, 85.8F, 429, 85.8F)

                        ' Every handled branch writes the labels in the same order: lblY0,
                        ' lblYmin, lblY13, lblYhalb, lblY23, lblYmax. An error in the middle of
                        ' this block leaves the earlier labels updated and the later ones
                        ' unchanged.
                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1"
                    Case "5"
                        ' Density 5 draws only the midpoint, 429 / 2 = 214.5. That is why the
                        ' middle label shows the half value with densities 1 and 5, but not with
                        ' density 2.
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = "0,5"
                        lblY23.Text = ""
                        lblYmax.Text = "1"
                    Case "10"
                        ' Density 10 draws no inner lines; only the two end values are labelled.
                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1"
                End Select
            ' Same pixel positions as 0-1lin; only the labels change, by a factor of 10. The four
            ' linear scales starting at 0 share one grid, so a change to its geometry has to be
            ' made in all four branches.
            Case "0-10lin"
                ' The width drops to 1 before the inner Select, so all four densities draw their
                ' inner lines with the same fine pen.
                myPen.Width = 1
                ' As on every linear scale, density n keeps the grid values that are whole
                ' multiples of n steps. Here one step is 1, so density 2 keeps 2, 4, 6 and 8,
                ' density 5 keeps 5, and density 10 keeps none, because 0 and 10 are the edges.
                Select Case txtYA.Text
                    Case "1"
                        ' 386.1 marks the value 1 and 42.9 the value 9, one unit per 42.9 pixels.
                        Zeichnung.DrawLine(myPen, 0, 386.1F, 429, 386.1F)
                        Zeichnung.DrawLine(myPen, 0, 343.2F, 429, 343.2F)
                        Zeichnung.DrawLine(myPen, 0, 300.3F, 429, 300.3F)
                        Zeichnung.DrawLine(myPen, 0, 257.4F, 429, 257.4F)
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)
                        Zeichnung.DrawLine(myPen, 0, 171.6F, 429, 171.6F)
                        Zeichnung.DrawLine(myPen, 0, 128.7F, 429, 128.7F)
                        Zeichnung.DrawLine(myPen, 0, 85.8F, 429, 85.8F)
                        Zeichnung.DrawLine(myPen, 0, 42.9F, 429, 42.9F)

                        ' lblYhalb shows 5 at densities 1 and 5 but is blank at 2 and 10. This
                        ' matches whether a line is drawn at the middle, 214.5.
                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = "5"
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "2"
                        ' Density 2 gives the values 2, 4, 6 and 8, counted upward from 343.2.
                        Zeichnung.DrawLine(myPen, 0, 343.2F, 429, 343.2F)
                        Zeichnung.DrawLine(myPen, 0, 257.4F, 429, 257.4F)
                        Zeichnung.DrawLine(myPen, 0, 171.6F, 429, 171.6F)
                        Zeichnung.DrawLine(myPen, 0, 85.8F, 429, 85.8F)

                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "5"
                        ' The single density 5 line at 214.5 is the value 5, which lblYhalb
                        ' labels.
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = "5"
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "10"
                        ' Density 10 only relabels: 0 at the bottom and 10 at the top.
                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                End Select
            ' Same grid as 0-1lin, with labels scaled by 100: density 1 puts 10 at 386.1 and 90 at
            ' 42.9.
            Case "0-100lin"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' 386.1 is 10, and each further 42.9 pixels up adds 10, up to 90 at 42.9.
                        Zeichnung.DrawLine(myPen, 0, 386.1F, 429, 386.1F)
                        Zeichnung.DrawLine(myPen, 0, 343.2F, 429, 343.2F)
                        Zeichnung.DrawLine(myPen, 0, 300.3F, 429, 300.3F)
                        Zeichnung.DrawLine(myPen, 0, 257.4F, 429, 257.4F)
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)
                        Zeichnung.DrawLine(myPen, 0, 171.6F, 429, 171.6F)
                        Zeichnung.DrawLine(myPen, 0, 128.7F, 429, 128.7F)
                        Zeichnung.DrawLine(myPen, 0, 85.8F, 429, 85.8F)
                        Zeichnung.DrawLine(myPen, 0, 42.9F, 429, 42.9F)

                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = "50"
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "2"
                        ' Density 2 keeps 20, 40, 60 and 80, at 343.2, 257.4, 171.6 and 85.8.
                        Zeichnung.DrawLine(myPen, 0, 343.2F, 429, 343.2F)
                        Zeichnung.DrawLine(myPen, 0, 257.4F, 429, 257.4F)
                        Zeichnung.DrawLine(myPen, 0, 171.6F, 429, 171.6F)
                        Zeichnung.DrawLine(myPen, 0, 85.8F, 429, 85.8F)

                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "5"
                        ' The single density 5 line at 214.5 is the value 50, which is why
                        ' lblYhalb shows 50 here and at density 1.
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = "50"
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "10"
                        ' Density 10 draws nothing, so only 0 and 100 are labelled, at the two
                        ' edges.
                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                End Select
                myPen.Width = 2
            ' Same grid as 0-1lin, with labels scaled by 1000: density 5 draws only the 500 line
            ' at 214.5.
            Case "0-1000lin"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' 386.1 is 100 and 42.9 is 900, one step of 100 per 42.9 pixels.
                        Zeichnung.DrawLine(myPen, 0, 386.1F, 429, 386.1F)
                        Zeichnung.DrawLine(myPen, 0, 343.2F, 429, 343.2F)
                        Zeichnung.DrawLine(myPen, 0, 300.3F, 429, 300.3F)
                        Zeichnung.DrawLine(myPen, 0, 257.4F, 429, 257.4F)
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)
                        Zeichnung.DrawLine(myPen, 0, 171.6F, 429, 171.6F)
                        Zeichnung.DrawLine(myPen, 0, 128.7F, 429, 128.7F)
                        Zeichnung.DrawLine(myPen, 0, 85.8F, 429, 85.8F)
                        Zeichnung.DrawLine(myPen, 0, 42.9F, 429, 42.9F)

                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        ' 500 belongs to the middle line at 214.5, which densities 1 and 5 draw
                        ' and densities 2 and 10 do not.
                        lblYhalb.Text = "500"
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "2"
                        ' Density 2 gives 200, 400, 600 and 800.
                        Zeichnung.DrawLine(myPen, 0, 343.2F, 429, 343.2F)
                        Zeichnung.DrawLine(myPen, 0, 257.4F, 429, 257.4F)
                        Zeichnung.DrawLine(myPen, 0, 171.6F, 429, 171.6F)
                        Zeichnung.DrawLine(myPen, 0, 85.8F, 429, 85.8F)

                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "5"
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = "500"
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "10"
                        ' Density 10 leaves only the end labels 0 and 1000.
                        lblY0.Text = ""
                        lblYmin.Text = "0"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                End Select
            ' Symmetric scale: 20 steps of 1 over 429 pixels gives 21.45 pixels per step, and zero
            ' sits in the middle at 214.5. Density 1 draws 18 fine lines; 214.5 is left out of the
            ' fine set and drawn afterwards with the heavier pen.
            Case "-10-+10lin"
                myPen.Width = 1
                ' Here density n keeps the values that are multiples of n units on both sides of
                ' zero. Density 1 keeps every unit, 2 the even ones, 5 only ±5, and 10 nothing
                ' besides the axis, because ±10 are the edges.
                Select Case txtYA.Text
                    Case "1"
                        ' Lines run from the bottom up using y = 214.5 − v × 21.45. For example,
                        ' 407.55 is −9 and 386.1 is −8, and each further 21.45 pixels up adds 1.
                        Zeichnung.DrawLine(myPen, 0, 407.55F, 429, 407.55F)
                        Zeichnung.DrawLine(myPen, 0, 386.1F, 429, 386.1F)
                        Zeichnung.DrawLine(myPen, 0, 364.65F, 429, 364.65F)
                        Zeichnung.DrawLine(myPen, 0, 343.2F, 429, 343.2F)
                        Zeichnung.DrawLine(myPen, 0, 321.75F, 429, 321.75F)
                        Zeichnung.DrawLine(myPen, 0, 300.3F, 429, 300.3F)
                        Zeichnung.DrawLine(myPen, 0, 278.85F, 429, 278.85F)
                        Zeichnung.DrawLine(myPen, 0, 257.4F, 429, 257.4F)
                        ' 235.95 is −1 and the next line, 193.05, is +1. The skipped position
                        ' between them is where the zero axis is drawn afterwards.
                        Zeichnung.DrawLine(myPen, 0, 235.95F, 429, 235.95F)
                        Zeichnung.DrawLine(myPen, 0, 193.05F, 429, 193.05F)
                        Zeichnung.DrawLine(myPen, 0, 171.6F, 429, 171.6F)
                        Zeichnung.DrawLine(myPen, 0, 150.15F, 429, 150.15F)
                        Zeichnung.DrawLine(myPen, 0, 128.7F, 429, 128.7F)
                        Zeichnung.DrawLine(myPen, 0, 107.25F, 429, 107.25F)
                        Zeichnung.DrawLine(myPen, 0, 85.8F, 429, 85.8F)
                        Zeichnung.DrawLine(myPen, 0, 64.35F, 429, 64.35F)
                        Zeichnung.DrawLine(myPen, 0, 42.9F, 429, 42.9F)
                        ' 21.45 is +9. The value +10 would fall at y 0, the undrawn top edge.
                        Zeichnung.DrawLine(myPen, 0, 21.45F, 429, 21.45F)
                        ' The zero line is drawn last at width 3 so it lies on top of the fine
                        ' lines and stands out as the axis. The width then goes back to 2.
                        myPen.Width = 3
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)
                        myPen.Width = 2

                        ' lblYhalb shows 0 because zero sits exactly at the vertical middle of
                        ' this symmetric scale.
                        lblY0.Text = ""
                        lblYmin.Text = "-10"
                        lblY13.Text = ""
                        lblYhalb.Text = "0"
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "2"
                        ' Density 2 draws the values ±2, ±4, ±6 and ±8, at multiples of 42.9
                        ' pixels from the top, and skips 214.5, which gets the zero line.
                        Zeichnung.DrawLine(myPen, 0, 386.1F, 429, 386.1F)
                        Zeichnung.DrawLine(myPen, 0, 343.2F, 429, 343.2F)
                        Zeichnung.DrawLine(myPen, 0, 300.3F, 429, 300.3F)
                        Zeichnung.DrawLine(myPen, 0, 257.4F, 429, 257.4F)
                        Zeichnung.DrawLine(myPen, 0, 171.6F, 429, 171.6F)
                        Zeichnung.DrawLine(myPen, 0, 128.7F, 429, 128.7F)
                        Zeichnung.DrawLine(myPen, 0, 85.8F, 429, 85.8F)
                        Zeichnung.DrawLine(myPen, 0, 42.9F, 429, 42.9F)
                        ' The axis uses width 3 at every density, so it looks the same whether or
                        ' not fine lines surround it.
                        myPen.Width = 3
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)
                        myPen.Width = 2

                        lblY0.Text = ""
                        lblYmin.Text = "-10"
                        lblY13.Text = ""
                        lblYhalb.Text = "0"
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "5"
                        ' Density 5 gives ±5 at 214.5 ± 5 × 21.45, that is 321.75 and 107.25.
                        Zeichnung.DrawLine(myPen, 0, 321.75F, 429, 321.75F)
                        Zeichnung.DrawLine(myPen, 0, 107.25F, 429, 107.25F)
                        myPen.Width = 3
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)
                        myPen.Width = 2

                        lblY0.Text = ""
                        lblYmin.Text = "-10"
                        lblY13.Text = ""
                        lblYhalb.Text = "0"
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "10"
                        ' Density 10 leaves only the zero axis; the labels still show -10, 0 and
                        ' 10.
                        myPen.Width = 3
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)
                        myPen.Width = 2

                        lblY0.Text = ""
                        lblYmin.Text = "-10"
                        lblY13.Text = ""
                        lblYhalb.Text = "0"
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                End Select
                myPen.Width = 2
            ' Asymmetric scale: 110 units over 429 pixels is 3.9 pixels per unit, so a step of 10
            ' is 39 pixels. Zero lies at 429 − 10 × 3.9 = 390. That is why this scale fills lblY0
            ' with "0" and leaves the middle label blank: the middle, 214.5, is no round value
            ' here.
            Case "-10-+100lin"
                myPen.Width = 1
                ' Here the step is 10 units per 39 pixels, and density n keeps the multiples of 10
                ' × n above zero: density 1 keeps 10 to 90, 2 keeps 20 to 80 in steps of 20, 5
                ' keeps 50, and 10 keeps only the zero axis.
                Select Case txtYA.Text
                    Case "1"
                        ' Density 1 draws the values 10 to 90 in steps of 10, from 390 − 39 = 351
                        ' up to 390 − 9 × 39 = 39. These positions are whole numbers, so the
                        ' Integer overload of DrawLine is used.
                        Zeichnung.DrawLine(myPen, 0, 351, 429, 351)
                        Zeichnung.DrawLine(myPen, 0, 312, 429, 312)
                        Zeichnung.DrawLine(myPen, 0, 273, 429, 273)
                        Zeichnung.DrawLine(myPen, 0, 234, 429, 234)
                        Zeichnung.DrawLine(myPen, 0, 195, 429, 195)
                        Zeichnung.DrawLine(myPen, 0, 156, 429, 156)
                        Zeichnung.DrawLine(myPen, 0, 117, 429, 117)
                        Zeichnung.DrawLine(myPen, 0, 78, 429, 78)
                        ' 39 is the value 90. The value 100 would be at y 0, the top edge.
                        Zeichnung.DrawLine(myPen, 0, 39, 429, 39)
                        myPen.Width = 3
                        ' The zero axis at 390 goes on last at width 3, over the fine lines, and
                        ' the width is then put back to 2.
                        Zeichnung.DrawLine(myPen, 0, 390, 429, 390)
                        myPen.Width = 2

                        ' lblY0 marks zero at y 390. lblYhalb stays blank because the middle,
                        ' 214.5, works out to (390 − 214.5) / 3.9 = 45, which is not a grid value.
                        lblY0.Text = "0"
                        lblYmin.Text = "-10"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "2"
                        ' Density 2 keeps 20, 40, 60 and 80, at 390 − 78 × k for k = 1 to 4.
                        Zeichnung.DrawLine(myPen, 0, 312, 429, 312)
                        Zeichnung.DrawLine(myPen, 0, 234, 429, 234)
                        Zeichnung.DrawLine(myPen, 0, 156, 429, 156)
                        Zeichnung.DrawLine(myPen, 0, 78, 429, 78)
                        myPen.Width = 3
                        Zeichnung.DrawLine(myPen, 0, 390, 429, 390)
                        myPen.Width = 2

                        lblY0.Text = "0"
                        lblYmin.Text = "-10"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "5"
                        ' Density 5 gives the value 50 at 390 − 5 × 39 = 195.
                        Zeichnung.DrawLine(myPen, 0, 195, 429, 195)
                        myPen.Width = 3
                        Zeichnung.DrawLine(myPen, 0, 390, 429, 390)
                        myPen.Width = 2

                        lblY0.Text = "0"
                        lblYmin.Text = "-10"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "10"
                        ' Density 10 leaves only the zero axis at 390.
                        myPen.Width = 3
                        ' With density 10 the heavy zero line is the only line drawn; −10 and 100
                        ' are the undrawn edges.
                        Zeichnung.DrawLine(myPen, 0, 390, 429, 390)
                        myPen.Width = 2

                        lblY0.Text = "0"
                        lblYmin.Text = "-10"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                End Select
                myPen.Width = 2
            ' Same pixel layout as -10-+100lin with every value multiplied by 10: 1100 units over
            ' 429 pixels, zero at 390, and one step of 100 per 39 pixels.
            Case "-100-+1000lin"
                ' Same coordinates as -10-+100lin: 351 is 100, 39 is 900, and every 39 pixels mean
                ' 100.
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        Zeichnung.DrawLine(myPen, 0, 351, 429, 351)
                        Zeichnung.DrawLine(myPen, 0, 312, 429, 312)
                        Zeichnung.DrawLine(myPen, 0, 273, 429, 273)
                        Zeichnung.DrawLine(myPen, 0, 234, 429, 234)
                        Zeichnung.DrawLine(myPen, 0, 195, 429, 195)
                        Zeichnung.DrawLine(myPen, 0, 156, 429, 156)
                        Zeichnung.DrawLine(myPen, 0, 117, 429, 117)
                        Zeichnung.DrawLine(myPen, 0, 78, 429, 78)
                        Zeichnung.DrawLine(myPen, 0, 39, 429, 39)
                        myPen.Width = 3
                        Zeichnung.DrawLine(myPen, 0, 390, 429, 390)
                        myPen.Width = 2

                        ' The labels are those of -10-+100lin times 10: −100 at the bottom, 0 at y
                        ' 390 and 1000 at the top.
                        lblY0.Text = "0"
                        lblYmin.Text = "-100"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "2"
                        ' Density 2 gives 200, 400, 600 and 800, with the axis at 390 drawn over
                        ' them last.
                        Zeichnung.DrawLine(myPen, 0, 312, 429, 312)
                        Zeichnung.DrawLine(myPen, 0, 234, 429, 234)
                        Zeichnung.DrawLine(myPen, 0, 156, 429, 156)
                        Zeichnung.DrawLine(myPen, 0, 78, 429, 78)
                        myPen.Width = 3
                        Zeichnung.DrawLine(myPen, 0, 390, 429, 390)
                        myPen.Width = 2

                        lblY0.Text = "0"
                        lblYmin.Text = "-100"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "5"
                        ' Density 5 gives 500 at 195, halfway between the zero axis at 390 and the
                        ' top edge.
                        Zeichnung.DrawLine(myPen, 0, 195, 429, 195)
                        myPen.Width = 3
                        Zeichnung.DrawLine(myPen, 0, 390, 429, 390)
                        myPen.Width = 2

                        lblY0.Text = "0"
                        lblYmin.Text = "-100"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "10"
                        ' Density 10 draws the zero axis alone.
                        myPen.Width = 3
                        Zeichnung.DrawLine(myPen, 0, 390, 429, 390)
                        myPen.Width = 2

                        lblY0.Text = "0"
                        lblYmin.Text = "-100"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                End Select
                myPen.Width = 2
            ' One-decade log scale: a value v sits at 429 × (1 − log10(v / bottom value)). For
            ' example, the 2-multiple line is at 429 × (1 − 0.30103) ≈ 299.9 and the 5-multiple
            ' line at 429 × (1 − 0.69897) ≈ 129.1. Lines are drawn for the multiples 2 to 9 of the
            ' bottom value; 1 and 10 are the plot edges.
            Case "0,001-0,01log"
                myPen.Width = 1
                ' On log scales the density works on the multiples 2 to 9 of the decade start.
                ' Density n draws the multiples divisible by n, so 1 draws all eight, 2 draws 2,
                ' 4, 6 and 8, 5 draws only 5, and 10 draws none.
                Select Case txtYA.Text
                    Case "1"
                        ' In order from the bottom: 299.9 is 2×, 224.3 is 3×, 170.7 is 4×, 129.1
                        ' is 5×, 95.2 is 6×, 66.5 is 7×, 41.6 is 8× and 19.6 is 9× the bottom
                        ' value. The gaps shrink upward because each step adds a smaller
                        ' logarithm.
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        Zeichnung.DrawLine(myPen, 0, 224.3F, 429, 224.3F)
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 66.5F, 429, 66.5F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)
                        Zeichnung.DrawLine(myPen, 0, 19.6F, 429, 19.6F)

                        ' On one-decade log scales only the two decade ends are labelled. lblY0,
                        ' lblY13, lblYhalb and lblY23 are all blank.
                        lblY0.Text = ""
                        lblYmin.Text = "0,001"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "0,01"
                    Case "2"
                        ' Density 2 draws the multiples 2, 4, 6 and 8 of the bottom value.
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        ' 170.7 is 4 × 0,001 = 0,004, from 429 × (1 − 0.60206) ≈ 170.7.
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,001"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "0,01"
                    Case "5"
                        ' Density 5 draws only the 5-multiple. On a log axis that line is not at
                        ' the middle: 214.5 would be about 3.16 times the bottom value. So no
                        ' middle label is set.
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,001"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "0,01"
                    Case "10"
                        ' Density 10 draws no inner lines; only the two decade ends are labelled.
                        lblY0.Text = ""
                        ' Density 10 leaves the surface without new lines; only 0,001 and 0,01 are
                        ' shown at the edges.
                        lblYmin.Text = "0,001"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "0,01"
                End Select
                myPen.Width = 2
            ' The one-decade log scales from here to 100-1000log reuse exactly the same pixel
            ' positions; only the end labels differ.
            Case "0,01-0,1log"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' The same positions now mean ten times the values of 0,001-0,01log: 0,02
                        ' at 299.9, 0,03 at 224.3, up to 0,09 at 19.6.
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        Zeichnung.DrawLine(myPen, 0, 224.3F, 429, 224.3F)
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 66.5F, 429, 66.5F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)
                        Zeichnung.DrawLine(myPen, 0, 19.6F, 429, 19.6F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "0,1"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "0,1"
                    Case "5"
                        ' Density 5 draws only 0,05, at 129.1.
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "0,1"
                    Case "10"
                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "0,1"
                End Select
                myPen.Width = 2
            Case "0,1-1log"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' Here 299.9 is 0,2 and 19.6 is 0,9. The top edge, y 0, is the value 1
                        ' shown in lblYmax.
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        Zeichnung.DrawLine(myPen, 0, 224.3F, 429, 224.3F)
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 66.5F, 429, 66.5F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)
                        Zeichnung.DrawLine(myPen, 0, 19.6F, 429, 19.6F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1"
                    Case "5"
                        ' Density 5 draws only 0,5, at 129.1.
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1"
                    Case "10"
                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1"
                End Select
                myPen.Width = 2
            Case "1-10log"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' On this decade the multiples are the plain values 2 to 9, for example 3
                        ' at 224.3 and 7 at 66.5.
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        Zeichnung.DrawLine(myPen, 0, 224.3F, 429, 224.3F)
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 66.5F, 429, 66.5F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)
                        Zeichnung.DrawLine(myPen, 0, 19.6F, 429, 19.6F)

                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)

                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "5"
                        ' Density 5 draws only the value 5, at 129.1, well above the middle of the
                        ' plot.
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)

                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "10"
                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                End Select
                myPen.Width = 2
            Case "10-100log"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' Here 299.9 is 20, 129.1 is 50 and 19.6 is 90.
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        Zeichnung.DrawLine(myPen, 0, 224.3F, 429, 224.3F)
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 66.5F, 429, 66.5F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)
                        Zeichnung.DrawLine(myPen, 0, 19.6F, 429, 19.6F)

                        lblY0.Text = ""
                        lblYmin.Text = "10"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)

                        lblY0.Text = ""
                        lblYmin.Text = "10"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "5"
                        ' Density 5 draws only 50, at 129.1.
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)

                        lblY0.Text = ""
                        lblYmin.Text = "10"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "10"
                        lblY0.Text = ""
                        lblYmin.Text = "10"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                End Select
                myPen.Width = 2
            Case "100-1000log"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' Here 299.9 is 200, 129.1 is 500 and 19.6 is 900.
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        Zeichnung.DrawLine(myPen, 0, 224.3F, 429, 224.3F)
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 66.5F, 429, 66.5F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)
                        Zeichnung.DrawLine(myPen, 0, 19.6F, 429, 19.6F)

                        lblY0.Text = ""
                        lblYmin.Text = "100"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 299.9F, 429, 299.9F)
                        Zeichnung.DrawLine(myPen, 0, 170.7F, 429, 170.7F)
                        Zeichnung.DrawLine(myPen, 0, 95.2F, 429, 95.2F)
                        Zeichnung.DrawLine(myPen, 0, 41.6F, 429, 41.6F)

                        lblY0.Text = ""
                        lblYmin.Text = "100"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "5"
                        ' Density 5 draws only 500, at 129.1.
                        Zeichnung.DrawLine(myPen, 0, 129.1F, 429, 129.1F)

                        lblY0.Text = ""
                        lblYmin.Text = "100"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "10"
                        lblY0.Text = ""
                        lblYmin.Text = "100"
                        lblY13.Text = ""
                        lblYhalb.Text = ""
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                End Select
                myPen.Width = 2
            ' Two-decade log scale: each decade gets 429 / 2 = 214.5 pixels. In the lower decade a
            ' multiple k sits at 429 − 214.5 × log10(k); in the upper decade it sits 214.5 pixels
            ' higher. For example, k = 2 gives 429 − 64.57 ≈ 364.44 and 214.5 − 64.57 ≈ 149.94.
            Case "0,001-0,01-0,1log"
                myPen.Width = 1
                ' The one-decade density rule applies to each decade separately: density 1 draws
                ' 2× to 9× in both decades, 2 the even multiples, 5 the 5× lines, and 10 none. The
                ' boundary at 214.5 is drawn at every density.
                Select Case txtYA.Text
                    Case "1"
                        ' The first eight lines, 364.44 to 224.32, are the lower decade from 2× to
                        ' 9×. The next eight, 149.94 to 9.82, are the same multiples in the upper
                        ' decade, each 214.5 pixels higher.
                        Zeichnung.DrawLine(myPen, 0, 364.44F, 429, 364.44F)
                        Zeichnung.DrawLine(myPen, 0, 326.66F, 429, 326.66F)
                        Zeichnung.DrawLine(myPen, 0, 299.85F, 429, 299.85F)
                        Zeichnung.DrawLine(myPen, 0, 279.07F, 429, 279.07F)
                        Zeichnung.DrawLine(myPen, 0, 262.08F, 429, 262.08F)
                        Zeichnung.DrawLine(myPen, 0, 247.73F, 429, 247.73F)
                        Zeichnung.DrawLine(myPen, 0, 235.29F, 429, 235.29F)
                        Zeichnung.DrawLine(myPen, 0, 224.32F, 429, 224.32F)
                        ' Between 224.32, the 9× line of the lower decade, and 149.94, the 2× line
                        ' of the upper decade, lies the boundary at 214.5, drawn after the fine
                        ' lines.
                        Zeichnung.DrawLine(myPen, 0, 149.94F, 429, 149.94F)
                        Zeichnung.DrawLine(myPen, 0, 112.16F, 429, 112.16F)
                        Zeichnung.DrawLine(myPen, 0, 85.35F, 429, 85.35F)
                        Zeichnung.DrawLine(myPen, 0, 64.57F, 429, 64.57F)
                        Zeichnung.DrawLine(myPen, 0, 47.58F, 429, 47.58F)
                        Zeichnung.DrawLine(myPen, 0, 33.23F, 429, 33.23F)
                        Zeichnung.DrawLine(myPen, 0, 20.79F, 429, 20.79F)
                        Zeichnung.DrawLine(myPen, 0, 9.82F, 429, 9.82F)
                        ' The decade boundary at 214.5 is drawn last at width 2 so it stands out
                        ' from the fine lines. It carries the middle decade value in lblYhalb.
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        ' On two-decade scales the middle label names the decade value at the
                        ' boundary, 0,01 here, because that boundary is exactly the vertical
                        ' middle.
                        lblY0.Text = ""
                        lblYmin.Text = "0,001"
                        lblY13.Text = ""
                        lblYhalb.Text = "0,01"
                        lblY23.Text = ""
                        lblYmax.Text = "0,1"
                    Case "2"
                        ' Density 2 draws the multiples 2, 4, 6 and 8 in both decades.
                        Zeichnung.DrawLine(myPen, 0, 364.44F, 429, 364.44F)
                        ' 299.85 is 4 × 0,001 = 0,004 in the lower decade; 85.35 is 0,04 in the
                        ' upper decade, 214.5 pixels higher.
                        Zeichnung.DrawLine(myPen, 0, 299.85F, 429, 299.85F)
                        Zeichnung.DrawLine(myPen, 0, 262.08F, 429, 262.08F)
                        Zeichnung.DrawLine(myPen, 0, 235.29F, 429, 235.29F)
                        Zeichnung.DrawLine(myPen, 0, 149.94F, 429, 149.94F)
                        Zeichnung.DrawLine(myPen, 0, 85.35F, 429, 85.35F)
                        Zeichnung.DrawLine(myPen, 0, 47.58F, 429, 47.58F)
                        Zeichnung.DrawLine(myPen, 0, 20.79F, 429, 20.79F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,001"
                        lblY13.Text = ""
                        lblYhalb.Text = "0,01"
                        lblY23.Text = ""
                        lblYmax.Text = "0,1"
                    Case "5"
                        ' Density 5 draws the 5-multiple in each decade: 429 − 214.5 × 0.69897 ≈
                        ' 279.07, and 214.5 pixels higher at 64.57.
                        Zeichnung.DrawLine(myPen, 0, 279.07F, 429, 279.07F)
                        Zeichnung.DrawLine(myPen, 0, 64.57F, 429, 64.57F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,001"
                        lblY13.Text = ""
                        lblYhalb.Text = "0,01"
                        lblY23.Text = ""
                        lblYmax.Text = "0,1"
                    Case "10"
                        ' Density 10 leaves only the decade boundary, which still carries the
                        ' middle label.
                        myPen.Width = 2
                        ' The boundary gets width 2 here too, the same as at the denser settings.
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,001"
                        lblY13.Text = ""
                        lblYhalb.Text = "0,01"
                        lblY23.Text = ""
                        lblYmax.Text = "0,1"
                End Select
                myPen.Width = 2
            ' Same two-decade geometry as 0,001-0,01-0,1log; only the labels are a factor of 10
            ' higher.
            Case "0,01-0,1-1log"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' Same positions as 0,001-0,01-0,1log, ten times the values: 0,02 at
                        ' 364.44, 0,1 at the boundary 214.5, and 0,2 at 149.94.
                        Zeichnung.DrawLine(myPen, 0, 364.44F, 429, 364.44F)
                        Zeichnung.DrawLine(myPen, 0, 326.66F, 429, 326.66F)
                        Zeichnung.DrawLine(myPen, 0, 299.85F, 429, 299.85F)
                        Zeichnung.DrawLine(myPen, 0, 279.07F, 429, 279.07F)
                        Zeichnung.DrawLine(myPen, 0, 262.08F, 429, 262.08F)
                        Zeichnung.DrawLine(myPen, 0, 247.73F, 429, 247.73F)
                        Zeichnung.DrawLine(myPen, 0, 235.29F, 429, 235.29F)
                        Zeichnung.DrawLine(myPen, 0, 224.32F, 429, 224.32F)
                        Zeichnung.DrawLine(myPen, 0, 149.94F, 429, 149.94F)
                        Zeichnung.DrawLine(myPen, 0, 112.16F, 429, 112.16F)
                        Zeichnung.DrawLine(myPen, 0, 85.35F, 429, 85.35F)
                        Zeichnung.DrawLine(myPen, 0, 64.57F, 429, 64.57F)
                        Zeichnung.DrawLine(myPen, 0, 47.58F, 429, 47.58F)
                        Zeichnung.DrawLine(myPen, 0, 33.23F, 429, 33.23F)
                        Zeichnung.DrawLine(myPen, 0, 20.79F, 429, 20.79F)
                        Zeichnung.DrawLine(myPen, 0, 9.82F, 429, 9.82F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = ""
                        lblYhalb.Text = "0,1"
                        lblY23.Text = ""
                        lblYmax.Text = "1"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 364.44F, 429, 364.44F)
                        Zeichnung.DrawLine(myPen, 0, 299.85F, 429, 299.85F)
                        Zeichnung.DrawLine(myPen, 0, 262.08F, 429, 262.08F)
                        Zeichnung.DrawLine(myPen, 0, 235.29F, 429, 235.29F)
                        Zeichnung.DrawLine(myPen, 0, 149.94F, 429, 149.94F)
                        Zeichnung.DrawLine(myPen, 0, 85.35F, 429, 85.35F)
                        Zeichnung.DrawLine(myPen, 0, 47.58F, 429, 47.58F)
                        Zeichnung.DrawLine(myPen, 0, 20.79F, 429, 20.79F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = ""
                        lblYhalb.Text = "0,1"
                        lblY23.Text = ""
                        lblYmax.Text = "1"
                    Case "5"
                        ' Density 5 draws 0,05 at 279.07 and 0,5 at 64.57.
                        Zeichnung.DrawLine(myPen, 0, 279.07F, 429, 279.07F)
                        Zeichnung.DrawLine(myPen, 0, 64.57F, 429, 64.57F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = ""
                        lblYhalb.Text = "0,1"
                        lblY23.Text = ""
                        lblYmax.Text = "1"
                    Case "10"
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = ""
                        lblYhalb.Text = "0,1"
                        lblY23.Text = ""
                        lblYmax.Text = "1"
                End Select
                myPen.Width = 2
            Case "0,1-1-10log"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' Here the lower decade runs from 0,2 at 364.44 to 0,9 at 224.32, the
                        ' boundary is 1, and the upper decade runs from 2 at 149.94 to 9 at 9.82.
                        Zeichnung.DrawLine(myPen, 0, 364.44F, 429, 364.44F)
                        Zeichnung.DrawLine(myPen, 0, 326.66F, 429, 326.66F)
                        Zeichnung.DrawLine(myPen, 0, 299.85F, 429, 299.85F)
                        Zeichnung.DrawLine(myPen, 0, 279.07F, 429, 279.07F)
                        Zeichnung.DrawLine(myPen, 0, 262.08F, 429, 262.08F)
                        Zeichnung.DrawLine(myPen, 0, 247.73F, 429, 247.73F)
                        Zeichnung.DrawLine(myPen, 0, 235.29F, 429, 235.29F)
                        Zeichnung.DrawLine(myPen, 0, 224.32F, 429, 224.32F)
                        Zeichnung.DrawLine(myPen, 0, 149.94F, 429, 149.94F)
                        Zeichnung.DrawLine(myPen, 0, 112.16F, 429, 112.16F)
                        Zeichnung.DrawLine(myPen, 0, 85.35F, 429, 85.35F)
                        Zeichnung.DrawLine(myPen, 0, 64.57F, 429, 64.57F)
                        Zeichnung.DrawLine(myPen, 0, 47.58F, 429, 47.58F)
                        Zeichnung.DrawLine(myPen, 0, 33.23F, 429, 33.23F)
                        Zeichnung.DrawLine(myPen, 0, 20.79F, 429, 20.79F)
                        Zeichnung.DrawLine(myPen, 0, 9.82F, 429, 9.82F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = ""
                        lblYhalb.Text = "1"
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 364.44F, 429, 364.44F)
                        Zeichnung.DrawLine(myPen, 0, 299.85F, 429, 299.85F)
                        Zeichnung.DrawLine(myPen, 0, 262.08F, 429, 262.08F)
                        Zeichnung.DrawLine(myPen, 0, 235.29F, 429, 235.29F)
                        Zeichnung.DrawLine(myPen, 0, 149.94F, 429, 149.94F)
                        Zeichnung.DrawLine(myPen, 0, 85.35F, 429, 85.35F)
                        Zeichnung.DrawLine(myPen, 0, 47.58F, 429, 47.58F)
                        Zeichnung.DrawLine(myPen, 0, 20.79F, 429, 20.79F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = ""
                        lblYhalb.Text = "1"
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "5"
                        ' Density 5 draws 0,5 at 279.07 and 5 at 64.57.
                        Zeichnung.DrawLine(myPen, 0, 279.07F, 429, 279.07F)
                        Zeichnung.DrawLine(myPen, 0, 64.57F, 429, 64.57F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = ""
                        lblYhalb.Text = "1"
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                    Case "10"
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = ""
                        lblYhalb.Text = "1"
                        lblY23.Text = ""
                        lblYmax.Text = "10"
                End Select
                myPen.Width = 2
            Case "1-10-100log"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' Here 2 sits at 364.44, 10 at the boundary and 20 at 149.94.
                        Zeichnung.DrawLine(myPen, 0, 364.44F, 429, 364.44F)
                        Zeichnung.DrawLine(myPen, 0, 326.66F, 429, 326.66F)
                        Zeichnung.DrawLine(myPen, 0, 299.85F, 429, 299.85F)
                        Zeichnung.DrawLine(myPen, 0, 279.07F, 429, 279.07F)
                        Zeichnung.DrawLine(myPen, 0, 262.08F, 429, 262.08F)
                        Zeichnung.DrawLine(myPen, 0, 247.73F, 429, 247.73F)
                        Zeichnung.DrawLine(myPen, 0, 235.29F, 429, 235.29F)
                        Zeichnung.DrawLine(myPen, 0, 224.32F, 429, 224.32F)
                        Zeichnung.DrawLine(myPen, 0, 149.94F, 429, 149.94F)
                        Zeichnung.DrawLine(myPen, 0, 112.16F, 429, 112.16F)
                        Zeichnung.DrawLine(myPen, 0, 85.35F, 429, 85.35F)
                        Zeichnung.DrawLine(myPen, 0, 64.57F, 429, 64.57F)
                        Zeichnung.DrawLine(myPen, 0, 47.58F, 429, 47.58F)
                        Zeichnung.DrawLine(myPen, 0, 33.23F, 429, 33.23F)
                        Zeichnung.DrawLine(myPen, 0, 20.79F, 429, 20.79F)
                        Zeichnung.DrawLine(myPen, 0, 9.82F, 429, 9.82F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = ""
                        lblYhalb.Text = "10"
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 364.44F, 429, 364.44F)
                        Zeichnung.DrawLine(myPen, 0, 299.85F, 429, 299.85F)
                        Zeichnung.DrawLine(myPen, 0, 262.08F, 429, 262.08F)
                        Zeichnung.DrawLine(myPen, 0, 235.29F, 429, 235.29F)
                        Zeichnung.DrawLine(myPen, 0, 149.94F, 429, 149.94F)
                        Zeichnung.DrawLine(myPen, 0, 85.35F, 429, 85.35F)
                        Zeichnung.DrawLine(myPen, 0, 47.58F, 429, 47.58F)
                        Zeichnung.DrawLine(myPen, 0, 20.79F, 429, 20.79F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = ""
                        lblYhalb.Text = "10"
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "5"
                        ' Density 5 draws 5 at 279.07 and 50 at 64.57.
                        Zeichnung.DrawLine(myPen, 0, 279.07F, 429, 279.07F)
                        Zeichnung.DrawLine(myPen, 0, 64.57F, 429, 64.57F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = ""
                        lblYhalb.Text = "10"
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                    Case "10"
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = ""
                        lblYhalb.Text = "10"
                        lblY23.Text = ""
                        lblYmax.Text = "100"
                End Select
                myPen.Width = 2
            Case "10-100-1000log"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' Here 20 sits at 364.44, 100 at the boundary and 200 at 149.94.
                        Zeichnung.DrawLine(myPen, 0, 364.44F, 429, 364.44F)
                        Zeichnung.DrawLine(myPen, 0, 326.66F, 429, 326.66F)
                        Zeichnung.DrawLine(myPen, 0, 299.85F, 429, 299.85F)
                        Zeichnung.DrawLine(myPen, 0, 279.07F, 429, 279.07F)
                        Zeichnung.DrawLine(myPen, 0, 262.08F, 429, 262.08F)
                        Zeichnung.DrawLine(myPen, 0, 247.73F, 429, 247.73F)
                        Zeichnung.DrawLine(myPen, 0, 235.29F, 429, 235.29F)
                        Zeichnung.DrawLine(myPen, 0, 224.32F, 429, 224.32F)
                        Zeichnung.DrawLine(myPen, 0, 149.94F, 429, 149.94F)
                        Zeichnung.DrawLine(myPen, 0, 112.16F, 429, 112.16F)
                        Zeichnung.DrawLine(myPen, 0, 85.35F, 429, 85.35F)
                        Zeichnung.DrawLine(myPen, 0, 64.57F, 429, 64.57F)
                        Zeichnung.DrawLine(myPen, 0, 47.58F, 429, 47.58F)
                        Zeichnung.DrawLine(myPen, 0, 33.23F, 429, 33.23F)
                        Zeichnung.DrawLine(myPen, 0, 20.79F, 429, 20.79F)
                        Zeichnung.DrawLine(myPen, 0, 9.82F, 429, 9.82F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "10"
                        lblY13.Text = ""
                        lblYhalb.Text = "100"
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 364.44F, 429, 364.44F)
                        Zeichnung.DrawLine(myPen, 0, 299.85F, 429, 299.85F)
                        Zeichnung.DrawLine(myPen, 0, 262.08F, 429, 262.08F)
                        Zeichnung.DrawLine(myPen, 0, 235.29F, 429, 235.29F)
                        Zeichnung.DrawLine(myPen, 0, 149.94F, 429, 149.94F)
                        Zeichnung.DrawLine(myPen, 0, 85.35F, 429, 85.35F)
                        Zeichnung.DrawLine(myPen, 0, 47.58F, 429, 47.58F)
                        Zeichnung.DrawLine(myPen, 0, 20.79F, 429, 20.79F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "10"
                        lblY13.Text = ""
                        lblYhalb.Text = "100"
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "5"
                        ' Density 5 draws 50 at 279.07 and 500 at 64.57.
                        Zeichnung.DrawLine(myPen, 0, 279.07F, 429, 279.07F)
                        Zeichnung.DrawLine(myPen, 0, 64.57F, 429, 64.57F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "10"
                        lblY13.Text = ""
                        lblYhalb.Text = "100"
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                    Case "10"
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 214.5F, 429, 214.5F)

                        lblY0.Text = ""
                        lblYmin.Text = "10"
                        lblY13.Text = ""
                        lblYhalb.Text = "100"
                        lblY23.Text = ""
                        lblYmax.Text = "1000"
                End Select
                myPen.Width = 2
            ' Three-decade log scale: each decade gets 429 / 3 = 143 pixels, with boundaries at
            ' 286 and 143. A multiple k in the lowest decade sits at 429 − 143 × log10(k), and 143
            ' and 286 pixels higher in the next two decades. For example, k = 2 gives 429 − 43.04
            ' ≈ 385.96, then 242.96 and 99.96. The two inner decade values go to lblY13 and
            ' lblY23; lblYhalb stays blank because no line sits at 214.5.
            Case "0,001-0,01-0,1-1log"
                myPen.Width = 1
                ' The per-decade density rule now covers three decades. Density 1 gives 24 fine
                ' lines, 2 gives 12, 5 gives 3, and 10 gives none, while both boundaries at 286
                ' and 143 are drawn at every density.
                Select Case txtYA.Text
                    Case "1"
                        ' The lines come in three groups of eight, one per decade from the bottom
                        ' up: 385.96 to 292.55, 242.96 to 149.55, and 99.96 to 6.55. Each group
                        ' sits 143 pixels above the one before.
                        Zeichnung.DrawLine(myPen, 0, 385.96F, 429, 385.96F)
                        Zeichnung.DrawLine(myPen, 0, 360.78F, 429, 360.78F)
                        Zeichnung.DrawLine(myPen, 0, 342.9F, 429, 342.9F)
                        Zeichnung.DrawLine(myPen, 0, 329.04F, 429, 329.04F)
                        Zeichnung.DrawLine(myPen, 0, 317.72F, 429, 317.72F)
                        Zeichnung.DrawLine(myPen, 0, 308.15F, 429, 308.15F)
                        Zeichnung.DrawLine(myPen, 0, 299.86F, 429, 299.86F)
                        Zeichnung.DrawLine(myPen, 0, 292.55F, 429, 292.55F)
                        ' 292.55, the 9× line of the lowest decade, and 242.96, the 2× line of the
                        ' middle decade, enclose the boundary at 286.
                        Zeichnung.DrawLine(myPen, 0, 242.96F, 429, 242.96F)
                        Zeichnung.DrawLine(myPen, 0, 217.78F, 429, 217.78F)
                        Zeichnung.DrawLine(myPen, 0, 199.9F, 429, 199.9F)
                        Zeichnung.DrawLine(myPen, 0, 186.04F, 429, 186.04F)
                        Zeichnung.DrawLine(myPen, 0, 174.72F, 429, 174.72F)
                        Zeichnung.DrawLine(myPen, 0, 165.15F, 429, 165.15F)
                        Zeichnung.DrawLine(myPen, 0, 156.86F, 429, 156.86F)
                        Zeichnung.DrawLine(myPen, 0, 149.55F, 429, 149.55F)
                        ' Likewise 149.55, the 9× line of the middle decade, and 99.96, the 2×
                        ' line of the top decade, enclose the boundary at 143.
                        Zeichnung.DrawLine(myPen, 0, 99.96F, 429, 99.96F)
                        Zeichnung.DrawLine(myPen, 0, 74.78F, 429, 74.78F)
                        Zeichnung.DrawLine(myPen, 0, 56.9F, 429, 56.9F)
                        Zeichnung.DrawLine(myPen, 0, 43.04F, 429, 43.04F)
                        Zeichnung.DrawLine(myPen, 0, 31.72F, 429, 31.72F)
                        Zeichnung.DrawLine(myPen, 0, 22.15F, 429, 22.15F)
                        Zeichnung.DrawLine(myPen, 0, 13.86F, 429, 13.86F)
                        Zeichnung.DrawLine(myPen, 0, 6.55F, 429, 6.55F)
                        ' The two decade boundaries are drawn last at width 2, over the fine
                        ' lines. Their positions are exact whole numbers, so the Integer overload
                        ' is used.
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        ' Decade values from bottom to top: 0,001 at the bottom edge, 0,01 at 286,
                        ' 0,1 at 143 and 1 at the top edge.
                        lblY0.Text = ""
                        lblYmin.Text = "0,001"
                        lblY13.Text = "0,01"
                        lblYhalb.Text = ""
                        lblY23.Text = "0,1"
                        lblYmax.Text = "1"
                    Case "2"
                        ' Density 2 draws the multiples 2, 4, 6 and 8 in each of the three
                        ' decades, giving twelve lines.
                        Zeichnung.DrawLine(myPen, 0, 385.96F, 429, 385.96F)
                        ' In the lowest decade the even multiples sit at 385.96, 342.9, 317.72 and
                        ' 299.86. The other two groups repeat them 143 and 286 pixels higher.
                        Zeichnung.DrawLine(myPen, 0, 342.9F, 429, 342.9F)
                        Zeichnung.DrawLine(myPen, 0, 317.72F, 429, 317.72F)
                        Zeichnung.DrawLine(myPen, 0, 299.86F, 429, 299.86F)
                        Zeichnung.DrawLine(myPen, 0, 242.96F, 429, 242.96F)
                        Zeichnung.DrawLine(myPen, 0, 199.9F, 429, 199.9F)
                        Zeichnung.DrawLine(myPen, 0, 174.72F, 429, 174.72F)
                        Zeichnung.DrawLine(myPen, 0, 156.86F, 429, 156.86F)
                        Zeichnung.DrawLine(myPen, 0, 99.96F, 429, 99.96F)
                        Zeichnung.DrawLine(myPen, 0, 56.9F, 429, 56.9F)
                        Zeichnung.DrawLine(myPen, 0, 31.72F, 429, 31.72F)
                        Zeichnung.DrawLine(myPen, 0, 13.86F, 429, 13.86F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "0,001"
                        lblY13.Text = "0,01"
                        lblYhalb.Text = ""
                        lblY23.Text = "0,1"
                        lblYmax.Text = "1"
                    Case "5"
                        ' Density 5: k = 5 gives 429 − 143 × 0.69897 ≈ 329.04, then 186.04 and
                        ' 43.04.
                        Zeichnung.DrawLine(myPen, 0, 329.04F, 429, 329.04F)
                        Zeichnung.DrawLine(myPen, 0, 186.04F, 429, 186.04F)
                        Zeichnung.DrawLine(myPen, 0, 43.04F, 429, 43.04F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "0,001"
                        lblY13.Text = "0,01"
                        lblYhalb.Text = ""
                        lblY23.Text = "0,1"
                        lblYmax.Text = "1"
                    Case "10"
                        ' Density 10 leaves only the two decade boundaries, which still carry
                        ' lblY13 and lblY23.
                        myPen.Width = 2
                        ' Both boundaries keep width 2 even when no fine lines are drawn.
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "0,001"
                        lblY13.Text = "0,01"
                        lblYhalb.Text = ""
                        lblY23.Text = "0,1"
                        lblYmax.Text = "1"
                End Select
            ' Same three-decade geometry as 0,001-0,01-0,1-1log; only the labels move up by a
            ' factor of 10.
            Case "0,01-0,1-1-10log"
                myPen.Width = 1
                Select Case txtYA.Text

                    Case "1"
                        ' Same positions as 0,001-0,01-0,1-1log, ten times the values: 0,02 at
                        ' 385.96, 0,2 at 242.96 and 2 at 99.96.
                        Zeichnung.DrawLine(myPen, 0, 385.96F, 429, 385.96F)
                        Zeichnung.DrawLine(myPen, 0, 360.78F, 429, 360.78F)
                        Zeichnung.DrawLine(myPen, 0, 342.9F, 429, 342.9F)
                        Zeichnung.DrawLine(myPen, 0, 329.04F, 429, 329.04F)
                        Zeichnung.DrawLine(myPen, 0, 317.72F, 429, 317.72F)
                        Zeichnung.DrawLine(myPen, 0, 308.15F, 429, 308.15F)
                        Zeichnung.DrawLine(myPen, 0, 299.86F, 429, 299.86F)
                        Zeichnung.DrawLine(myPen, 0, 292.55F, 429, 292.55F)
                        Zeichnung.DrawLine(myPen, 0, 242.96F, 429, 242.96F)
                        Zeichnung.DrawLine(myPen, 0, 217.78F, 429, 217.78F)
                        Zeichnung.DrawLine(myPen, 0, 199.9F, 429, 199.9F)
                        Zeichnung.DrawLine(myPen, 0, 186.04F, 429, 186.04F)
                        Zeichnung.DrawLine(myPen, 0, 174.72F, 429, 174.72F)
                        Zeichnung.DrawLine(myPen, 0, 165.15F, 429, 165.15F)
                        Zeichnung.DrawLine(myPen, 0, 156.86F, 429, 156.86F)
                        Zeichnung.DrawLine(myPen, 0, 149.55F, 429, 149.55F)
                        Zeichnung.DrawLine(myPen, 0, 99.96F, 429, 99.96F)
                        Zeichnung.DrawLine(myPen, 0, 74.78F, 429, 74.78F)
                        Zeichnung.DrawLine(myPen, 0, 56.9F, 429, 56.9F)
                        Zeichnung.DrawLine(myPen, 0, 43.04F, 429, 43.04F)
                        Zeichnung.DrawLine(myPen, 0, 31.72F, 429, 31.72F)
                        Zeichnung.DrawLine(myPen, 0, 22.15F, 429, 22.15F)
                        Zeichnung.DrawLine(myPen, 0, 13.86F, 429, 13.86F)
                        Zeichnung.DrawLine(myPen, 0, 6.55F, 429, 6.55F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        ' Labels here: 0,01 at the bottom, 0,1 at 286, 1 at 143 and 10 at the top.
                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = "0,1"
                        lblYhalb.Text = ""
                        lblY23.Text = "1"
                        lblYmax.Text = "10"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 385.96F, 429, 385.96F)
                        Zeichnung.DrawLine(myPen, 0, 342.9F, 429, 342.9F)
                        Zeichnung.DrawLine(myPen, 0, 317.72F, 429, 317.72F)
                        Zeichnung.DrawLine(myPen, 0, 299.86F, 429, 299.86F)
                        Zeichnung.DrawLine(myPen, 0, 242.96F, 429, 242.96F)
                        Zeichnung.DrawLine(myPen, 0, 199.9F, 429, 199.9F)
                        Zeichnung.DrawLine(myPen, 0, 174.72F, 429, 174.72F)
                        Zeichnung.DrawLine(myPen, 0, 156.86F, 429, 156.86F)
                        Zeichnung.DrawLine(myPen, 0, 99.96F, 429, 99.96F)
                        Zeichnung.DrawLine(myPen, 0, 56.9F, 429, 56.9F)
                        Zeichnung.DrawLine(myPen, 0, 31.72F, 429, 31.72F)
                        Zeichnung.DrawLine(myPen, 0, 13.86F, 429, 13.86F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = "0,1"
                        lblYhalb.Text = ""
                        lblY23.Text = "1"
                        lblYmax.Text = "10"
                    Case "5"
                        ' Density 5 draws 0,05 at 329.04, 0,5 at 186.04 and 5 at 43.04.
                        Zeichnung.DrawLine(myPen, 0, 329.04F, 429, 329.04F)
                        Zeichnung.DrawLine(myPen, 0, 186.04F, 429, 186.04F)
                        Zeichnung.DrawLine(myPen, 0, 43.04F, 429, 43.04F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = "0,1"
                        lblYhalb.Text = ""
                        lblY23.Text = "1"
                        lblYmax.Text = "10"
                    Case "10"
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "0,01"
                        lblY13.Text = "0,1"
                        lblYhalb.Text = ""
                        lblY23.Text = "1"
                        lblYmax.Text = "10"
                End Select
            ' Same three-decade geometry again, with labels from 0,1 to 100.
            Case "0,1-1-10-100log"
                myPen.Width = 1
                Select Case txtYA.Text

                    Case "1"
                        ' Here 0,2 sits at 385.96, 2 at 242.96 and 20 at 99.96; the boundaries are
                        ' 1 at 286 and 10 at 143.
                        Zeichnung.DrawLine(myPen, 0, 385.96F, 429, 385.96F)
                        Zeichnung.DrawLine(myPen, 0, 360.78F, 429, 360.78F)
                        Zeichnung.DrawLine(myPen, 0, 342.9F, 429, 342.9F)
                        Zeichnung.DrawLine(myPen, 0, 329.04F, 429, 329.04F)
                        Zeichnung.DrawLine(myPen, 0, 317.72F, 429, 317.72F)
                        Zeichnung.DrawLine(myPen, 0, 308.15F, 429, 308.15F)
                        Zeichnung.DrawLine(myPen, 0, 299.86F, 429, 299.86F)
                        Zeichnung.DrawLine(myPen, 0, 292.55F, 429, 292.55F)
                        Zeichnung.DrawLine(myPen, 0, 242.96F, 429, 242.96F)
                        Zeichnung.DrawLine(myPen, 0, 217.78F, 429, 217.78F)
                        Zeichnung.DrawLine(myPen, 0, 199.9F, 429, 199.9F)
                        Zeichnung.DrawLine(myPen, 0, 186.04F, 429, 186.04F)
                        Zeichnung.DrawLine(myPen, 0, 174.72F, 429, 174.72F)
                        Zeichnung.DrawLine(myPen, 0, 165.15F, 429, 165.15F)
                        Zeichnung.DrawLine(myPen, 0, 156.86F, 429, 156.86F)
                        Zeichnung.DrawLine(myPen, 0, 149.55F, 429, 149.55F)
                        Zeichnung.DrawLine(myPen, 0, 99.96F, 429, 99.96F)
                        Zeichnung.DrawLine(myPen, 0, 74.78F, 429, 74.78F)
                        Zeichnung.DrawLine(myPen, 0, 56.9F, 429, 56.9F)
                        Zeichnung.DrawLine(myPen, 0, 43.04F, 429, 43.04F)
                        Zeichnung.DrawLine(myPen, 0, 31.72F, 429, 31.72F)
                        Zeichnung.DrawLine(myPen, 0, 22.15F, 429, 22.15F)
                        Zeichnung.DrawLine(myPen, 0, 13.86F, 429, 13.86F)
                        Zeichnung.DrawLine(myPen, 0, 6.55F, 429, 6.55F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = "1"
                        lblYhalb.Text = ""
                        lblY23.Text = "10"
                        lblYmax.Text = "100"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 385.96F, 429, 385.96F)
                        Zeichnung.DrawLine(myPen, 0, 342.9F, 429, 342.9F)
                        Zeichnung.DrawLine(myPen, 0, 317.72F, 429, 317.72F)
                        Zeichnung.DrawLine(myPen, 0, 299.86F, 429, 299.86F)
                        Zeichnung.DrawLine(myPen, 0, 242.96F, 429, 242.96F)
                        Zeichnung.DrawLine(myPen, 0, 199.9F, 429, 199.9F)
                        Zeichnung.DrawLine(myPen, 0, 174.72F, 429, 174.72F)
                        Zeichnung.DrawLine(myPen, 0, 156.86F, 429, 156.86F)
                        Zeichnung.DrawLine(myPen, 0, 99.96F, 429, 99.96F)
                        Zeichnung.DrawLine(myPen, 0, 56.9F, 429, 56.9F)
                        Zeichnung.DrawLine(myPen, 0, 31.72F, 429, 31.72F)
                        Zeichnung.DrawLine(myPen, 0, 13.86F, 429, 13.86F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = "1"
                        lblYhalb.Text = ""
                        lblY23.Text = "10"
                        lblYmax.Text = "100"
                    Case "5"
                        ' Density 5 draws 0,5 at 329.04, 5 at 186.04 and 50 at 43.04.
                        Zeichnung.DrawLine(myPen, 0, 329.04F, 429, 329.04F)
                        Zeichnung.DrawLine(myPen, 0, 186.04F, 429, 186.04F)
                        Zeichnung.DrawLine(myPen, 0, 43.04F, 429, 43.04F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = "1"
                        lblYhalb.Text = ""
                        lblY23.Text = "10"
                        lblYmax.Text = "100"
                    Case "10"
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "0,1"
                        lblY13.Text = "1"
                        lblYhalb.Text = ""
                        lblY23.Text = "10"
                        lblYmax.Text = "100"
                End Select
            ' Same three-decade geometry again, with labels from 1 to 1000.
            Case "1-10-100-1000log"
                myPen.Width = 1
                Select Case txtYA.Text
                    Case "1"
                        ' Here 2 sits at 385.96, 20 at 242.96 and 200 at 99.96; the boundaries are
                        ' 10 at 286 and 100 at 143.
                        Zeichnung.DrawLine(myPen, 0, 385.96F, 429, 385.96F)
                        Zeichnung.DrawLine(myPen, 0, 360.78F, 429, 360.78F)
                        Zeichnung.DrawLine(myPen, 0, 342.9F, 429, 342.9F)
                        Zeichnung.DrawLine(myPen, 0, 329.04F, 429, 329.04F)
                        Zeichnung.DrawLine(myPen, 0, 317.72F, 429, 317.72F)
                        Zeichnung.DrawLine(myPen, 0, 308.15F, 429, 308.15F)
                        Zeichnung.DrawLine(myPen, 0, 299.86F, 429, 299.86F)
                        Zeichnung.DrawLine(myPen, 0, 292.55F, 429, 292.55F)
                        Zeichnung.DrawLine(myPen, 0, 242.96F, 429, 242.96F)
                        Zeichnung.DrawLine(myPen, 0, 217.78F, 429, 217.78F)
                        Zeichnung.DrawLine(myPen, 0, 199.9F, 429, 199.9F)
                        Zeichnung.DrawLine(myPen, 0, 186.04F, 429, 186.04F)
                        Zeichnung.DrawLine(myPen, 0, 174.72F, 429, 174.72F)
                        Zeichnung.DrawLine(myPen, 0, 165.15F, 429, 165.15F)
                        Zeichnung.DrawLine(myPen, 0, 156.86F, 429, 156.86F)
                        Zeichnung.DrawLine(myPen, 0, 149.55F, 429, 149.55F)
                        Zeichnung.DrawLine(myPen, 0, 99.96F, 429, 99.96F)
                        Zeichnung.DrawLine(myPen, 0, 74.78F, 429, 74.78F)
                        Zeichnung.DrawLine(myPen, 0, 56.9F, 429, 56.9F)
                        Zeichnung.DrawLine(myPen, 0, 43.04F, 429, 43.04F)
                        Zeichnung.DrawLine(myPen, 0, 31.72F, 429, 31.72F)
                        Zeichnung.DrawLine(myPen, 0, 22.15F, 429, 22.15F)
                        Zeichnung.DrawLine(myPen, 0, 13.86F, 429, 13.86F)
                        Zeichnung.DrawLine(myPen, 0, 6.55F, 429, 6.55F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = "10"
                        lblYhalb.Text = ""
                        lblY23.Text = "100"
                        lblYmax.Text = "1000"
                    Case "2"
                        Zeichnung.DrawLine(myPen, 0, 385.96F, 429, 385.96F)
                        Zeichnung.DrawLine(myPen, 0, 342.9F, 429, 342.9F)
                        Zeichnung.DrawLine(myPen, 0, 317.72F, 429, 317.72F)
                        Zeichnung.DrawLine(myPen, 0, 299.86F, 429, 299.86F)
                        Zeichnung.DrawLine(myPen, 0, 242.96F, 429, 242.96F)
                        Zeichnung.DrawLine(myPen, 0, 199.9F, 429, 199.9F)
                        Zeichnung.DrawLine(myPen, 0, 174.72F, 429, 174.72F)
                        Zeichnung.DrawLine(myPen, 0, 156.86F, 429, 156.86F)
                        Zeichnung.DrawLine(myPen, 0, 99.96F, 429, 99.96F)
                        Zeichnung.DrawLine(myPen, 0, 56.9F, 429, 56.9F)
                        Zeichnung.DrawLine(myPen, 0, 31.72F, 429, 31.72F)
                        Zeichnung.DrawLine(myPen, 0, 13.86F, 429, 13.86F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = "10"
                        lblYhalb.Text = ""
                        lblY23.Text = "100"
                        lblYmax.Text = "1000"
                    Case "5"
                        ' Density 5 draws 5 at 329.04, 50 at 186.04 and 500 at 43.04.
                        Zeichnung.DrawLine(myPen, 0, 329.04F, 429, 329.04F)
                        Zeichnung.DrawLine(myPen, 0, 186.04F, 429, 186.04F)
                        Zeichnung.DrawLine(myPen, 0, 43.04F, 429, 43.04F)
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = "10"
                        lblYhalb.Text = ""
                        lblY23.Text = "100"
                        lblYmax.Text = "1000"
                    Case "10"
                        myPen.Width = 2
                        Zeichnung.DrawLine(myPen, 0, 286, 429, 286)
                        Zeichnung.DrawLine(myPen, 0, 143, 429, 143)

                        lblY0.Text = ""
                        lblYmin.Text = "1"
                        lblY13.Text = "10"
                        lblYhalb.Text = ""
                        lblY23.Text = "100"
                        lblYmax.Text = "1000"
                End Select
            ' Any scale text not in the list ends up here. All six labels are cleared so that no
            ' stale scale stays on screen next to a grid that was not drawn.
            Case Else
                ' MsgBox is modal, so the routine waits here until the user closes the box. Only
                ' after that are the values reset and the labels cleared.
                MsgBox("Fehler im Werteberich." & vbNewLine & "Bitte nur einen Eintrag aus der Liste wählen!", MsgBoxStyle.Critical, Title:="Fehler im Wertebereich")
                ' dXmin, dXmax and bXlog are not declared in this routine, so they live at form or
                ' module level. The values 0, 0 and 10 set here outlast this call and are what any
                ' later code reading them sees.
                dXmin = 0
                dXmax = 0
                bXlog = 10
                lblY0.Text = ""
                lblYmin.Text = ""
                lblY13.Text = ""
                lblYhalb.Text = ""
                lblY23.Text = ""
                lblYmax.Text = ""
                ' Leaving here skips Lagefehler, so XminXmaxYminYmax is not called for an unknown
                ' scale. dXmin, dXmax and bXlog keep the values just set.
                myPen.Dispose()
                ' Disposal happens here as well because Exit Sub skips the disposal after
                ' Lagefehler. Without these two calls, this path would leave the pen and the
                ' Graphics for the garbage collector.
                Zeichnung.Dispose()
                Exit Sub
        End Select
' Execution reaches this label in two ways: through On Error, and by falling through after any
' recognised scale. So the call below runs after a normal draw as well as after a failed one.
Lagefehler:
        ' Nothing is passed to XminXmaxYminYmax, so it sees this routine's effects only through
        ' form state such as the label texts. Whether the scale drew fully or stopped part way on
        ' an error, it runs on the same state.
        Call XminXmaxYminYmax()
        ' The pen and the Graphics are released last, after the call above. This is the disposal
        ' point for every recognised scale and for every jump from On Error.
        myPen.Dispose()
        Zeichnung.Dispose()
    End Sub
End Class
