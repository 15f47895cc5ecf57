Partial Public Class frmLogarithmus
    Inherits Form

    'Zeichnung neu aufbauen:
    '=======================
    Private Sub XLinien()
        ' Drawing goes straight onto the surface of lblBG. Such lines last only until lblBG is
        ' next repainted. Nothing in this method clears lblBG first, so new lines are added on top
        ' of whatever is already there.
        Dim grafik As Graphics = Me.lblBG.CreateGraphics
        ' The one Pen is reused for every line this method draws. Its Width is switched between 1
        ' and 2 in place, so each DrawLine takes whatever width was set last before it. Moving a
        ' DrawLine across a Width assignment changes how thick that line comes out.
        Dim stift As New Pen(Color.Black)
        ' This handler only takes effect from here on, so a failure in CreateGraphics or New Pen
        ' above goes straight to the caller. Any error after this point jumps to FEHLER. The lines
        ' already drawn and the label texts already set stay as they are, and XminXmaxYminYmax
        ' still runs. A normal pass through the Select also falls into FEHLER, because a label is
        ' only a jump target and does not stop execution.
        On Error GoTo FEHLER
        '************************************************************

        stift.Width = 2
        ' Grid lines take the background colour of lblFHA, replacing the black given to the
        ' constructor. The colour is read once here, so a later change to lblFHA does not recolour
        ' lines already drawn.
        stift.Color = Me.lblFHA.BackColor
        ' All spaces are removed so that "0 - 10 lin" and "0-10lin" select the same case. The
        ' decimal comma is part of the key text and is never parsed as a number, so apart from
        ' spaces the entry must match a Case string character for character.
        Dim sDAusW As String = Replace(Me.txtIX1.Text, " ", "")
        ' Linear keys run from 0 to a power of ten. Log keys list every decade bound, so the
        ' number of hyphens equals the number of decades (one, two or three). That number decides
        ' which pixel table is used.
        Select Case sDAusW
            ' Linear range from 0 to 0,01. All six linear ranges draw the same lines at width 1,
            ' the middle line included, so a linear grid never has a bold line. They differ only
            ' in label texts.
            Case "0-0,01lin"
                ' This overrides the width 2 set before the outer Select. No Width change follows
                ' inside this case, so every grid line of the 0 to 0,01 range is 1 px wide.
                stift.Width = 1
                ' Unlike txtIX1, this text is compared without removing spaces. Only the exact
                ' strings "1", "2", "5" and "10" match. Anything else, such as " 2" or an empty
                ' box, falls through every inner Case: no line is drawn, the five labels keep
                ' their earlier texts, and XminXmaxYminYmax still runs afterwards.
                Select Case txtXA.Text
                    ' Spacing "1" draws all nine inner tenths of the range, from 42.9 to 386.1, so
                    ' the axis shows ten equal steps of 0,001 each.
                    Case "1"
                        ' The axis is 429 px wide, with xmin at x = 0 and xmax at x = 429, and
                        ' every line runs the full height from y = 0 to y = 429. A linear range is
                        ' cut into tenths of 42.9 px, so the k-th line sits at 42.9 * k. For
                        ' example the fifth line, value 0,005, is at 214.5.
                        grafik.DrawLine(stift, 42.9F, 0, 42.9F, 429)      '0,001
                        ' 42.9 * 2 = 85.8, the second tenth. Every position in the linear tables
                        ' is 42.9 times a tenth index k from 1 to 9, so a line is added or moved
                        ' by choosing k and multiplying.
                        grafik.DrawLine(stift, 85.8F, 0, 85.8F, 429)      '0,002
                        grafik.DrawLine(stift, 128.7F, 0, 128.7F, 429)    '0,003
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '0,004
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,005
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '0,006
                        grafik.DrawLine(stift, 300.3F, 0, 300.3F, 429)    '0,007
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '0,008
                        ' 42.9 * 9 = 386.1 is the last inner tenth. Tenth 10 would be 42.9 * 10 =
                        ' 429, the right edge, which is not drawn.
                        grafik.DrawLine(stift, 386.1F, 0, 386.1F, 429)    '0,009
                        ' No case ever draws a line at x = 0 or x = 429. The edges are marked only
                        ' by lblXmin and lblXmax.
                        lblXmin.Text = "0"
                        ' In a linear range the thirds of the axis, 143 and 286, fall at 3.33 and
                        ' 6.67 tenths, where no grid line sits, so lblX13 and lblX23 are blanked
                        ' in every linear spacing.
                        lblX13.Text = ""
                        ' lblXhalb is filled only when a line actually sits at the middle, 214.5.
                        ' That holds for spacing "1" and "5".
                        lblXhalb.Text = "0,005"
                        lblX23.Text = ""
                        ' The labels keep their text between calls, so each inner case writes all
                        ' five labels. A case that skipped one would show the text left by
                        ' whatever range was drawn before.
                        lblXmax.Text = "0,01"
                    ' Spacing "2" keeps every second tenth, 85.8 px apart. The fifth tenth at
                    ' 214.5 is not among them, so lblXhalb is cleared.
                    Case "2"
                        grafik.DrawLine(stift, 86, 0, 85.8F, 429)        '0,002
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '0,004
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '0,006
                        ' With spacing "2" the highest line is 343.2, tenth 8. Tenth 9 at 386.1 is
                        ' odd, so it is dropped like tenths 1, 3, 5 and 7.
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '0,008
                        lblXmin.Text = "0"
                        ' Spacing "2" draws no line at a third or at the middle, but these labels
                        ' are still written so that a text left by an earlier spacing "1" or "5"
                        ' disappears.
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "0,01"
                    ' Spacing "5" leaves a single line at the middle, 429 / 2 = 214.5.
                    Case "5"
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,005
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        ' lblXhalb gets the value of the single line drawn above: 0,01 / 2 =
                        ' 0,005, at the middle of the axis where the line sits.
                        lblXhalb.Text = "0,005"
                        lblX23.Text = ""
                        lblXmax.Text = "0,01"
                    ' Spacing "10" equals the whole range, so no inner line is drawn.
                    Case "10"
                        ' Of the five labels only lblXmin and lblXmax get text here, so this axis
                        ' is read off its two ends alone.
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "0,01"
                End Select
            ' Same lines as the 0-0,01 range; every label value is ten times larger.
            Case "0-0,1lin"
                ' As in the 0 to 0,01 range, width 1 is set before the inner Select so all tenths
                ' come out thin. The positions below are identical, but each tenth stands for 0,01
                ' instead of 0,001.
                stift.Width = 1
                ' Spacing is matched exactly against txtXA.Text here too. An unmatched spacing
                ' leaves this range's labels unwritten, and control still reaches XminXmaxYminYmax
                ' after the outer Select.
                Select Case txtXA.Text
                    Case "1"
                        ' Here the k-th line stands for 0,1 * k / 10. So 42.9 * 1 marks 0,01, and
                        ' 42.9 * 9 = 386.1 marks 0,09.
                        grafik.DrawLine(stift, 42.9F, 0, 42.9F, 429)      '0,010
                        grafik.DrawLine(stift, 85.8F, 0, 85.8F, 429)      '0,020
                        grafik.DrawLine(stift, 128.7F, 0, 128.7F, 429)    '0,030
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '0,040
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,050
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '0,060
                        grafik.DrawLine(stift, 300.3F, 0, 300.3F, 429)    '0,070
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '0,080
                        grafik.DrawLine(stift, 386.1F, 0, 386.1F, 429)    '0,090
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        ' Half of xmax 0,1 is 0,05, which matches the fifth line at 214.5 drawn
                        ' above.
                        lblXhalb.Text = "0,05"
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"
                    Case "2"
                        grafik.DrawLine(stift, 86, 0, 85.8F, 429)        '0,020
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '0,040
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '0,060
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '0,080
                        ' Spacing "2" clears lblXhalb because its lines at tenths 2, 4, 6 and 8
                        ' skip tenth 5 in the middle.
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"
                    Case "5"
                        ' 214.5 = 42.9 * 5. This one line stands for 0,05 in this range.
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,050
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = "0,05"
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"
                    ' Spacing "10" of this range draws nothing and fills only the end labels, 0
                    ' and 0,1.
                    Case "10"
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"
                End Select
            ' Linear range from 0 to 1. Each tenth at 42.9 * k stands for k / 10, so the middle
            ' line at 214.5 stands for 0,5.
            Case "0-1lin"
                ' The thin pen is used for all tenths of this range. No inner case raises the
                ' width again before the inner End Select.
                stift.Width = 1
                ' The inner Select picks which tenths to draw: "1" draws all nine, "2" the even
                ' ones, "5" only the middle one and "10" none.
                Select Case txtXA.Text
                    Case "1"
                        grafik.DrawLine(stift, 42.9F, 0, 42.9F, 429)      '0,1
                        grafik.DrawLine(stift, 85.8F, 0, 85.8F, 429)      '0,2
                        grafik.DrawLine(stift, 128.7F, 0, 128.7F, 429)    '0,3
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '0,4
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,5
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '0,6
                        grafik.DrawLine(stift, 300.3F, 0, 300.3F, 429)    '0,7
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '0,8
                        grafik.DrawLine(stift, 386.1F, 0, 386.1F, 429)    '0,9
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        ' "0,5" goes to lblXhalb because spacing "1" includes tenth 5 at 214.5.
                        lblXhalb.Text = "0,5"
                        lblX23.Text = ""
                        ' lblXmax names the value at x = 429, the right edge, which has no drawn
                        ' line of its own.
                        lblXmax.Text = "1"
                    Case "2"
                        grafik.DrawLine(stift, 86, 0, 85.8F, 429)        '0,2
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '0,4
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '0,6
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '0,8
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        ' With tenth 5 missing from spacing "2", the middle label is emptied even
                        ' though the range is the same.
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1"
                    Case "5"
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,5
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        ' The middle label matches the single line drawn at 214.5 for 0,5.
                        lblXhalb.Text = "0,5"
                        lblX23.Text = ""
                        lblXmax.Text = "1"
                    Case "10"
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1"
                End Select
                ' Restores width 2 after the inner Select, the width the pen had when this case
                ' was entered.
                stift.Width = 2

            ' Linear range from 0 to 10, so each tenth of 42.9 px stands for one whole unit. The
            ' fifth line at 214.5 stands for 5.
            Case "0-10lin"
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        ' In this range the line index k equals the value it marks: 42.9 * 1 marks
                        ' 1, up to 42.9 * 9 = 386.1 for 9.
                        grafik.DrawLine(stift, 42.9F, 0, 42.9F, 429)      '1
                        grafik.DrawLine(stift, 85.8F, 0, 85.8F, 429)      '2
                        grafik.DrawLine(stift, 128.7F, 0, 128.7F, 429)    '3
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '4
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '5
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '6
                        grafik.DrawLine(stift, 300.3F, 0, 300.3F, 429)    '7
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '8
                        grafik.DrawLine(stift, 386.1F, 0, 386.1F, 429)    '9
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        ' 5 is half of xmax 10 and sits on the fifth line, so the middle label is
                        ' filled.
                        lblXhalb.Text = "5"
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                    Case "2"
                        grafik.DrawLine(stift, 86, 0, 85.8F, 429)        '2
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '4
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '6
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '8
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                    Case "5"
                        ' The only line of spacing "5" marks 5 at 42.9 * 5 = 214.5.
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '5
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = "5"
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                    ' Spacing "10" is the whole range here, so only 0 and 10 are shown, at the two
                    ' ends.
                    Case "10"
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                End Select
                ' As in the 0 to 1 and 0 to 10 cases, the pen leaves this case at width 2.
                stift.Width = 2

            ' Linear range from 0 to 100, with steps of 10 per tenth. For example 42.9 * 3 = 128.7
            ' stands for 30.
            Case "0-100lin"
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        ' The first tenth, 42.9, marks 10 here. The same x marks 1 in the 0 to 10
                        ' range and 0,1 in the 0 to 1 range.
                        grafik.DrawLine(stift, 42.9F, 0, 42.9F, 429)      '10
                        grafik.DrawLine(stift, 85.8F, 0, 85.8F, 429)      '20
                        grafik.DrawLine(stift, 128.7F, 0, 128.7F, 429)    '30
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '40
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '50
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '60
                        grafik.DrawLine(stift, 300.3F, 0, 300.3F, 429)    '70
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '80
                        grafik.DrawLine(stift, 386.1F, 0, 386.1F, 429)    '90
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        ' "50" is half of xmax 100 and matches the line at 214.5.
                        lblXhalb.Text = "50"
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                    Case "2"
                        grafik.DrawLine(stift, 86, 0, 85.8F, 429)        '20
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '40
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '60
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '80
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                    Case "5"
                        ' A single thin line at the middle, standing for 50.
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '50
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = "50"
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                    ' No line is drawn; the labels are reset to the bare range 0 to 100.
                    Case "10"
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                End Select
                stift.Width = 2
            ' Linear range from 0 to 1000, with steps of 100 per tenth. For example 42.9 * 7 =
            ' 300.3 stands for 700.
            Case "0-1000lin"
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        ' The first tenth, 42.9, marks 100 in this range.
                        grafik.DrawLine(stift, 42.9F, 0, 42.9F, 429)      '100
                        grafik.DrawLine(stift, 85.8F, 0, 85.8F, 429)      '200
                        grafik.DrawLine(stift, 128.7F, 0, 128.7F, 429)    '300
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '400
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '500
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '600
                        grafik.DrawLine(stift, 300.3F, 0, 300.3F, 429)    '700
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '800
                        grafik.DrawLine(stift, 386.1F, 0, 386.1F, 429)    '900
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        ' "500" is half of 1000, on the line at 214.5.
                        lblXhalb.Text = "500"
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                    Case "2"
                        grafik.DrawLine(stift, 86, 0, 85.8F, 429)        '200
                        grafik.DrawLine(stift, 171.6F, 0, 171.6F, 429)    '400
                        grafik.DrawLine(stift, 257.4F, 0, 257.4F, 429)    '600
                        grafik.DrawLine(stift, 343.2F, 0, 343.2F, 429)    '800
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                    Case "5"
                        ' The line at 214.5 marks 500 here.
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '500
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = "500"
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                    ' Only the ends 0 and 1000 are labelled.
                    Case "10"
                        lblXmin.Text = "0"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                End Select
                ' The pen leaves this linear case at width 2 again.
                stift.Width = 2

            ' One decade on a log scale. The other five one-decade ranges up to 100-1000 draw
            ' identical lines at identical widths. They differ only in the texts written to
            ' lblXmin and lblXmax.
            Case "0,001-0,01log"
                ' One-decade log range. The thin pen is used for the inner lines at 2 to 9 times
                ' xmin. No spacing of a one-decade range sets the bold width, because neither end
                ' of the axis is drawn and there is no inner decade bound.
                stift.Width = 1
                ' The spacing choice works as in the linear cases: "1" draws all eight inner
                ' values, "2" the even multiples, "5" one line and "10" none.
                Select Case txtXA.Text
                    Case "1"
                        ' In a one-decade range a value v lies at 429 * log10(v / xmin). For
                        ' example 2 * xmin gives 429 * 0.30103 = 129.1, and 9 * xmin gives 429 *
                        ' 0.95424 = 409.4. Only the ratio to xmin matters, which is why one table
                        ' serves all six ranges.
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        ' 429 * log10(3) = 429 * 0.47712, about 204.7, the line for 3 * xmin,
                        ' which is 0,003 in this case.
                        grafik.DrawLine(stift, 204.7F, 0, 204.7F, 429)
                        ' 429 * log10(4) = 429 * 0.60206, about 258.3, the line for 4 * xmin, here
                        ' 0,004.
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        ' This is the line for 5 * xmin, here 0,005. Spacing "5" draws it alone at
                        ' the same x.
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        ' 429 * log10(6) = 429 * 0.77815, about 333.8, the line for 0,006.
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        ' 429 * log10(7) = 429 * 0.84510, about 362.5, the line for 0,007.
                        grafik.DrawLine(stift, 362.5F, 0, 362.5F, 429)
                        ' 429 * log10(8) = 429 * 0.90309, about 387.4, the line for 0,008.
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        grafik.DrawLine(stift, 409.4F, 0, 409.4F, 429)
                        ' lblXhalb stays empty in every one-decade case. The middle of the axis,
                        ' 214.5, corresponds to xmin * 10^0.5, about 3.16 * xmin, where no grid
                        ' line falls.
                        lblXmin.Text = "0,001"
                        ' The thirds of the axis correspond to xmin * 10^(1/3), about 2.15 * xmin,
                        ' and xmin * 10^(2/3), about 4.64 * xmin. No grid value falls there, so
                        ' lblX13 and lblX23 stay empty.
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        ' lblXmax is 10 * xmin, drawn nowhere but placed at 429 * log10(10) = 429,
                        ' the right edge.
                        lblXmax.Text = "0,01"
                    ' Spacing "2" keeps the lines for 2, 4, 6 and 8 times xmin: 129.1, 258.3,
                    ' 333.8 and 387.4.
                    Case "2"
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        ' The end labels are the same for every spacing of this range. Only the
                        ' drawn lines change with txtXA.
                        lblXmin.Text = "0,001"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "0,01"
                    ' Spacing "5" keeps only the line for 5 * xmin, at 429 * log10(5) = 299.9.
                    Case "5"
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        lblXmin.Text = "0,001"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "0,01"
                    ' Spacing "10" equals the whole decade, so no inner line is drawn and only the
                    ' two end labels are filled.
                    Case "10"
                        lblXmin.Text = "0,001"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "0,01"
                End Select
                ' The pen leaves this one-decade case at width 2.
                stift.Width = 2
            ' This range uses the same eight positions as the 0,001 to 0,01 range, because a
            ' position depends only on v / xmin. With xmin = 0,01, the line at 129.1 stands for
            ' 0,02.
            Case "0,01-0,1log"
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        ' 129.1 marks 0,02 in this decade and 409.4 marks 0,09.
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        grafik.DrawLine(stift, 204.7F, 0, 204.7F, 429)
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        grafik.DrawLine(stift, 362.5F, 0, 362.5F, 429)
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        grafik.DrawLine(stift, 409.4F, 0, 409.4F, 429)
                        ' Only the end labels differ from the decade below: 0,01 and 0,1.
                        lblXmin.Text = "0,01"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"
                    Case "2"
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        lblXmin.Text = "0,01"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"
                    Case "5"
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        lblXmin.Text = "0,01"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"
                    Case "10"
                        lblXmin.Text = "0,01"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"
                End Select
                stift.Width = 2
            ' Decade from 0,1 to 1. Here 129.1 marks 0,2 and 409.4 marks 0,9.
            Case "0,1-1log"
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        grafik.DrawLine(stift, 204.7F, 0, 204.7F, 429)
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        grafik.DrawLine(stift, 362.5F, 0, 362.5F, 429)
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        grafik.DrawLine(stift, 409.4F, 0, 409.4F, 429)
                        ' The end labels are 0,1 and 1. The three inner labels are empty for the
                        ' same reason as in the other one-decade ranges.
                        lblXmin.Text = "0,1"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1"
                    Case "2"
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        lblXmin.Text = "0,1"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1"
                    Case "5"
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        lblXmin.Text = "0,1"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1"
                    Case "10"
                        lblXmin.Text = "0,1"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1"
                End Select
                stift.Width = 2
            ' With xmin = 1 the positions are simply 429 * log10(v). For example 3 lies at 204.7
            ' and 8 at 387.4.
            Case "1-10log"
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        grafik.DrawLine(stift, 204.7F, 0, 204.7F, 429)
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        grafik.DrawLine(stift, 362.5F, 0, 362.5F, 429)
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        grafik.DrawLine(stift, 409.4F, 0, 409.4F, 429)
                        ' The end labels 1 and 10 are written for each spacing so no earlier
                        ' range's ends remain.
                        lblXmin.Text = "1"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                    Case "2"
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        lblXmin.Text = "1"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                    Case "5"
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        lblXmin.Text = "1"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                    Case "10"
                        lblXmin.Text = "1"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                End Select
                stift.Width = 2
            ' Decade from 10 to 100. Here 204.7 marks 30 and 299.9 marks 50.
            Case "10-100log"
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        grafik.DrawLine(stift, 204.7F, 0, 204.7F, 429)
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        grafik.DrawLine(stift, 362.5F, 0, 362.5F, 429)
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        grafik.DrawLine(stift, 409.4F, 0, 409.4F, 429)
                        ' The end labels are 10 and 100; the inner labels are cleared.
                        lblXmin.Text = "10"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                    Case "2"
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        lblXmin.Text = "10"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                    Case "5"
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        lblXmin.Text = "10"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                    Case "10"
                        lblXmin.Text = "10"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                End Select
                stift.Width = 2

            ' Decade from 100 to 1000. Here 387.4 marks 800 and 129.1 marks 200.
            Case "100-1000log"
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        grafik.DrawLine(stift, 204.7F, 0, 204.7F, 429)
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        grafik.DrawLine(stift, 362.5F, 0, 362.5F, 429)
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        grafik.DrawLine(stift, 409.4F, 0, 409.4F, 429)
                        ' The end labels are 100 and 1000.
                        lblXmin.Text = "100"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                    Case "2"
                        grafik.DrawLine(stift, 129.1F, 0, 129.1F, 429)
                        grafik.DrawLine(stift, 258.3F, 0, 258.3F, 429)
                        grafik.DrawLine(stift, 333.8F, 0, 333.8F, 429)
                        grafik.DrawLine(stift, 387.4F, 0, 387.4F, 429)
                        lblXmin.Text = "100"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                    Case "5"
                        grafik.DrawLine(stift, 299.9F, 0, 299.9F, 429)
                        lblXmin.Text = "100"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                    Case "10"
                        lblXmin.Text = "100"
                        lblX13.Text = ""
                        lblXhalb.Text = ""
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                End Select
                stift.Width = 2
            ' Two decades of 214.5 px each. The boundary between them is the middle of the axis,
            ' so it is drawn at width 2 and its value goes to lblXhalb. lblX13 and lblX23 stay
            ' empty.
            Case "0,001-0,01-0,1log"
                ' The thin pen is used for the sixteen inner lines of the two decades. Each inner
                ' case raises the width to 2 only just before it draws the boundary line at 214.5.
                stift.Width = 1
                ' Spacing is again matched exactly. For "1", "2" and "5" the thin lines come first
                ' and the bold boundary last.
                Select Case txtXA.Text
                    Case "1"
                        ' Within a decade a value lies at 214.5 * log10(v / decade start). For
                        ' example 0,002 gives 214.5 * 0.30103 = 64.56, and 0,009 gives 214.5 *
                        ' 0.95424 = 204.68.
                        grafik.DrawLine(stift, 64.56F, 0, 64.56F, 429)    '0,002
                        ' 214.5 * log10(3) = 214.5 * 0.47712, about 102.34, the line for 0,003.
                        grafik.DrawLine(stift, 102.34F, 0, 102.34F, 429)    '0,003
                        ' 214.5 * log10(4) = 214.5 * 0.60206, about 129.15. Because log10(4) / 2 =
                        ' log10(2), this lies where the one-decade table puts 2 * xmin.
                        grafik.DrawLine(stift, 129.15F, 0, 129.15F, 429)    '0,004
                        ' 214.5 * log10(5) = 214.5 * 0.69897, about 149.93, the line for 0,005.
                        grafik.DrawLine(stift, 149.93F, 0, 149.93F, 429)    '0,005
                        ' 214.5 * log10(6) = 214.5 * 0.77815, about 166.92, the line for 0,006.
                        grafik.DrawLine(stift, 166.92F, 0, 166.92F, 429)    '0,006
                        ' 214.5 * log10(7) = 214.5 * 0.84510, about 181.27, the line for 0,007.
                        grafik.DrawLine(stift, 181.27F, 0, 181.27F, 429)    '0,007
                        ' 214.5 * log10(8) = 214.5 * 0.90309, about 193.71, the line for 0,008.
                        grafik.DrawLine(stift, 193.71F, 0, 193.71F, 429)    '0,008
                        grafik.DrawLine(stift, 204.68F, 0, 204.68F, 429)    '0,009

                        ' The second decade repeats the first shifted by 214.5, so 0,02 lies at
                        ' 214.5 + 64.56 = 279.06.
                        grafik.DrawLine(stift, 279.06F, 0, 279.06F, 429)    '0,02
                        ' 214.5 + 102.34 = 316.84, the line for 0,03 in the upper decade.
                        grafik.DrawLine(stift, 316.84F, 0, 316.84F, 429)    '0,03
                        ' 214.5 + 129.15 = 343.65, the line for 0,04.
                        grafik.DrawLine(stift, 343.65F, 0, 343.65F, 429)    '0,04
                        ' 214.5 + 149.93 = 364.43, the line for 0,05.
                        grafik.DrawLine(stift, 364.43F, 0, 364.43F, 429)    '0,05
                        ' 214.5 + 166.92 = 381.42, the line for 0,06.
                        grafik.DrawLine(stift, 381.42F, 0, 381.42F, 429)    '0,06
                        ' 214.5 + 181.27 = 395.77, the line for 0,07.
                        grafik.DrawLine(stift, 395.77F, 0, 395.77F, 429)    '0,07
                        ' 214.5 + 193.71 = 408.21, the line for 0,08.
                        grafik.DrawLine(stift, 408.21F, 0, 408.21F, 429)    '0,08
                        ' 214.5 + 204.68 = 419.18, the last line before the right edge, which
                        ' stands for 0,1.
                        grafik.DrawLine(stift, 419.18F, 0, 419.18F, 429)    '0,09

                        ' The width changes only after all thin lines of this spacing are drawn.
                        ' Any line moved below this point would come out 2 px wide.
                        stift.Width = 2
                        ' The decade bound 0,01 is drawn bold at exactly 429 / 2.
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,01
                        lblXmin.Text = "0,001"
                        lblX13.Text = ""
                        ' lblXhalb shows 0,01, the value of the bold line at the middle of the
                        ' axis.
                        lblXhalb.Text = "0,01"
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"
                    ' Spacing "2" keeps 2, 4, 6 and 8 times each decade start, which gives four
                    ' thin lines per decade and eight in all.
                    Case "2"
                        grafik.DrawLine(stift, 64.56F, 0, 64.56F, 429)    '0,002
                        ' 129.15 marks 0,004, about 214.5 * log10(4).
                        grafik.DrawLine(stift, 129.15F, 0, 129.15F, 429)    '0,004
                        grafik.DrawLine(stift, 166.92F, 0, 166.92F, 429)    '0,006
                        grafik.DrawLine(stift, 193.71F, 0, 193.71F, 429)    '0,008
                        ' 279.06 = 214.5 + 64.56, the first line of the upper decade, for 0,02.
                        grafik.DrawLine(stift, 279.06F, 0, 279.06F, 429)    '0,02
                        grafik.DrawLine(stift, 343.65F, 0, 343.65F, 429)    '0,04
                        grafik.DrawLine(stift, 381.42F, 0, 381.42F, 429)    '0,06
                        grafik.DrawLine(stift, 408.21F, 0, 408.21F, 429)    '0,08

                        ' The bold width is set only after the eight thin lines of this spacing
                        ' are drawn.
                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,01
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)

                        lblXmin.Text = "0,001"
                        lblX13.Text = ""
                        lblXhalb.Text = "0,01"
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"

                    ' Spacing "5" keeps 5 times each decade start: 149.93 for 0,005 and 214.5 +
                    ' 149.93 = 364.43 for 0,05.
                    Case "5"
                        grafik.DrawLine(stift, 149.93F, 0, 149.93F, 429)    '0,005
                        grafik.DrawLine(stift, 364.43F, 0, 364.43F, 429)    '0,05

                        ' Raised to 2 after the two thin lines, so only the decade bound comes out
                        ' bold.
                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,01
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)
                        lblXmin.Text = "0,001"
                        lblX13.Text = ""
                        lblXhalb.Text = "0,01"
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"
                    ' Spacing "10" draws only the bold bound at 214.5. The thin width set before
                    ' the inner Select is not used on this path.
                    Case "10"
                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,01
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)
                        ' The middle label still shows 0,01 here, because the bold bound is drawn
                        ' for every spacing of this range.
                        lblXmin.Text = "0,001"
                        lblX13.Text = ""
                        lblXhalb.Text = "0,01"
                        lblX23.Text = ""
                        lblXmax.Text = "0,1"
                End Select
                ' The pen leaves this two-decade case at width 2.
                stift.Width = 2
            ' The ranges 0,1-1-10, 1-10-100 and 10-100-1000 use exactly the positions and widths
            ' of this case. Only the label texts change.
            Case "0,01-0,1-1log"
                ' The thin pen is used for the sixteen inner lines of the decades 0,01 to 0,1 and
                ' 0,1 to 1.
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        ' 64.56 stands for 0,02 here, twice the first decade start 0,01.
                        grafik.DrawLine(stift, 64.56F, 0, 64.56F, 429)    '0,02
                        grafik.DrawLine(stift, 102.34F, 0, 102.34F, 429)    '0,03
                        grafik.DrawLine(stift, 129.15F, 0, 129.15F, 429)    '0,04
                        grafik.DrawLine(stift, 149.93F, 0, 149.93F, 429)    '0,05
                        grafik.DrawLine(stift, 166.92F, 0, 166.92F, 429)    '0,06
                        grafik.DrawLine(stift, 181.27F, 0, 181.27F, 429)    '0,07
                        grafik.DrawLine(stift, 193.71F, 0, 193.71F, 429)    '0,08
                        ' 204.68 marks 0,09, just left of the bold bound at 214.5.
                        grafik.DrawLine(stift, 204.68F, 0, 204.68F, 429)    '0,09

                        ' 279.06 = 214.5 + 64.56 stands for 0,2, twice the upper decade start 0,1.
                        grafik.DrawLine(stift, 279.06F, 0, 279.06F, 429)    '0,2
                        grafik.DrawLine(stift, 316.84F, 0, 316.84F, 429)    '0,3
                        grafik.DrawLine(stift, 343.65F, 0, 343.65F, 429)    '0,4
                        grafik.DrawLine(stift, 364.43F, 0, 364.43F, 429)    '0,5
                        grafik.DrawLine(stift, 381.42F, 0, 381.42F, 429)    '0,6
                        grafik.DrawLine(stift, 395.77F, 0, 395.77F, 429)    '0,7
                        grafik.DrawLine(stift, 408.21F, 0, 408.21F, 429)    '0,8
                        ' 419.18 marks 0,9, the last inner value before xmax 1 at 429.
                        grafik.DrawLine(stift, 419.18F, 0, 419.18F, 429)    '0,9

                        stift.Width = 2
                        ' 214.5 marks 0,1, the bound shared by the two decades.
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,1
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,1

                        ' The labels read 0,01, 0,1 and 1 at x = 0, 214.5 and 429. The thirds stay
                        ' unlabelled.
                        lblXmin.Text = "0,01"
                        lblX13.Text = ""
                        lblXhalb.Text = "0,1"
                        lblX23.Text = ""
                        lblXmax.Text = "1"
                    Case "2"
                        ' Spacing "2" keeps 2, 4, 6 and 8 times each decade start. For example 0,4
                        ' is at 214.5 + 214.5 * log10(4) = 214.5 + 129.15 = 343.65.
                        grafik.DrawLine(stift, 64.56F, 0, 64.56F, 429)     '0,02
                        grafik.DrawLine(stift, 129.15F, 0, 129.15F, 429)   '0,04
                        grafik.DrawLine(stift, 166.92F, 0, 166.92F, 429)   '0,06
                        grafik.DrawLine(stift, 193.71F, 0, 193.71F, 429)   '0,08
                        grafik.DrawLine(stift, 279.06F, 0, 279.06F, 429)   '0,2
                        grafik.DrawLine(stift, 343.65F, 0, 343.65F, 429)   '0,4
                        grafik.DrawLine(stift, 381.42F, 0, 381.42F, 429)   '0,6
                        grafik.DrawLine(stift, 408.21F, 0, 408.21F, 429)   '0,8

                        ' As with spacing "1", the bold width is set only once all thin lines of
                        ' this spacing are done.
                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,1

                        ' The label texts are the same for every spacing of this range, because
                        ' the bold bound is drawn in each.
                        lblXmin.Text = "0,01"
                        lblX13.Text = ""
                        lblXhalb.Text = "0,1"
                        lblX23.Text = ""
                        lblXmax.Text = "1"

                    ' Spacing "5" keeps one line per decade: 149.93 for 0,05, and 214.5 + 149.93 =
                    ' 364.43 for 0,5.
                    Case "5"
                        grafik.DrawLine(stift, 149.93F, 0, 149.93F, 429)    '0,05

                        grafik.DrawLine(stift, 364.43F, 0, 364.43F, 429)    '0,5

                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,1
                        lblXmin.Text = "0,01"
                        lblX13.Text = ""
                        lblXhalb.Text = "0,1"
                        lblX23.Text = ""
                        lblXmax.Text = "1"
                    ' Spacing "10" leaves only the bold boundary line between the two decades.
                    Case "10"

                        ' The thin width set before the inner Select goes unused on this path; the
                        ' width is raised to 2 straight away.
                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '0,1

                        lblXmin.Text = "0,01"
                        lblX13.Text = ""
                        lblXhalb.Text = "0,1"
                        lblX23.Text = ""
                        lblXmax.Text = "1"
                End Select

                ' The pen leaves this case at width 2.
                stift.Width = 2
            ' Two decades from 0,1 to 10. The lower decade spans 0 to 214.5 and the upper one
            ' 214.5 to 429, with 1 at the middle.
            Case "0,1-1-10log"
                ' The thin pen is used for every inner line before the bold bound.
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        ' 64.56 marks 0,2 and 204.68 marks 0,9 in the lower decade.
                        grafik.DrawLine(stift, 64.56F, 0, 64.56F, 429)    '0,2
                        grafik.DrawLine(stift, 102.34F, 0, 102.34F, 429)    '0,3
                        grafik.DrawLine(stift, 129.15F, 0, 129.15F, 429)    '0,4
                        grafik.DrawLine(stift, 149.93F, 0, 149.93F, 429)    '0,5
                        grafik.DrawLine(stift, 166.92F, 0, 166.92F, 429)    '0,6
                        grafik.DrawLine(stift, 181.27F, 0, 181.27F, 429)    '0,7
                        grafik.DrawLine(stift, 193.71F, 0, 193.71F, 429)    '0,8
                        grafik.DrawLine(stift, 204.68F, 0, 204.68F, 429)    '0,9

                        ' 279.06 marks 2, the first line of the upper decade.
                        grafik.DrawLine(stift, 279.06F, 0, 279.06F, 429)    '2
                        grafik.DrawLine(stift, 316.84F, 0, 316.84F, 429)    '3
                        grafik.DrawLine(stift, 343.65F, 0, 343.65F, 429)    '4
                        grafik.DrawLine(stift, 364.43F, 0, 364.43F, 429)    '5
                        grafik.DrawLine(stift, 381.42F, 0, 381.42F, 429)    '6
                        grafik.DrawLine(stift, 395.77F, 0, 395.77F, 429)    '7
                        grafik.DrawLine(stift, 408.21F, 0, 408.21F, 429)    '8
                        grafik.DrawLine(stift, 419.18F, 0, 419.18F, 429)    '9

                        ' The bold width is set only once all sixteen thin lines are done.
                        stift.Width = 2
                        ' The bold line at 214.5 marks 1, which is written to lblXhalb below.
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '1

                        lblXmin.Text = "0,1"
                        lblX13.Text = ""
                        lblXhalb.Text = "1"
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                    ' Spacing "2" keeps 0,2, 0,4, 0,6 and 0,8 below the bound and 2, 4, 6 and 8
                    ' above it.
                    Case "2"

                        grafik.DrawLine(stift, 64.56F, 0, 64.56F, 429)    '0,2
                        grafik.DrawLine(stift, 129.15F, 0, 129.15F, 429)    '0,4
                        grafik.DrawLine(stift, 166.92F, 0, 166.92F, 429)    '0,6
                        grafik.DrawLine(stift, 193.71F, 0, 193.71F, 429)    '0,8

                        grafik.DrawLine(stift, 279.06F, 0, 279.06F, 429)    '2
                        grafik.DrawLine(stift, 343.65F, 0, 343.65F, 429)    '4

                        grafik.DrawLine(stift, 381.42F, 0, 381.42F, 429)    '6
                        grafik.DrawLine(stift, 408.21F, 0, 408.21F, 429)    '8

                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '1

                        lblXmin.Text = "0,1"
                        lblX13.Text = ""
                        lblXhalb.Text = "1"
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                    Case "5"
                        ' 149.93 stands for 0,5 and 364.43 for 5, one line per decade.
                        grafik.DrawLine(stift, 149.93F, 0, 149.93F, 429)    '0,5
                        grafik.DrawLine(stift, 364.43F, 0, 364.43F, 429)    '5


                        ' Raised to 2 only after the two thin lines.
                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '1, halb

                        lblXmin.Text = "0,1"
                        lblX13.Text = ""
                        lblXhalb.Text = "1"
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                    Case "10"

                        ' With spacing "10" only the bold middle line for 1 is drawn.
                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '1, halb

                        lblXmin.Text = "0,1"
                        lblX13.Text = ""
                        lblXhalb.Text = "1"
                        lblX23.Text = ""
                        lblXmax.Text = "10"
                End Select

                ' The pen leaves this case at width 2.
                stift.Width = 2
            ' Two decades from 1 to 100. Here 64.56 marks 2, 214.5 marks 10 and 279.06 marks 20.
            Case "1-10-100log"
                ' The thin pen is used for the inner lines of both decades.
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        grafik.DrawLine(stift, 64.56F, 0, 64.56F, 429)    '2
                        grafik.DrawLine(stift, 102.34F, 0, 102.34F, 429)    '3
                        grafik.DrawLine(stift, 129.15F, 0, 129.15F, 429)    '4
                        grafik.DrawLine(stift, 149.93F, 0, 149.93F, 429)    '5
                        grafik.DrawLine(stift, 166.92F, 0, 166.92F, 429)    '6
                        grafik.DrawLine(stift, 181.27F, 0, 181.27F, 429)    '7
                        grafik.DrawLine(stift, 193.71F, 0, 193.71F, 429)    '8
                        grafik.DrawLine(stift, 204.68F, 0, 204.68F, 429)    '9

                        ' 279.06 = 214.5 + 64.56, the line for 20.
                        grafik.DrawLine(stift, 279.06F, 0, 279.06F, 429)    '20
                        grafik.DrawLine(stift, 316.84F, 0, 316.84F, 429)    '30
                        grafik.DrawLine(stift, 343.65F, 0, 343.65F, 429)    '40
                        grafik.DrawLine(stift, 364.43F, 0, 364.43F, 429)    '50
                        grafik.DrawLine(stift, 381.42F, 0, 381.42F, 429)    '60
                        grafik.DrawLine(stift, 395.77F, 0, 395.77F, 429)    '70
                        grafik.DrawLine(stift, 408.21F, 0, 408.21F, 429)    '80
                        grafik.DrawLine(stift, 419.18F, 0, 419.18F, 429)    '90

                        ' The bold width is set only after the sixteen thin lines of this spacing.
                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '10

                        ' The labels read 1, 10 and 100 at x = 0, 214.5 and 429.
                        lblXmin.Text = "1"
                        lblX13.Text = ""
                        lblXhalb.Text = "10"
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                    Case "2"

                        grafik.DrawLine(stift, 64.56F, 0, 64.56F, 429)    '2
                        grafik.DrawLine(stift, 129.15F, 0, 129.15F, 429)    '4
                        grafik.DrawLine(stift, 166.92F, 0, 166.92F, 429)    '6
                        grafik.DrawLine(stift, 193.71F, 0, 193.71F, 429)    '8

                        grafik.DrawLine(stift, 279.06F, 0, 279.06F, 429)    '20
                        grafik.DrawLine(stift, 343.65F, 0, 343.65F, 429)    '40

                        grafik.DrawLine(stift, 381.42F, 0, 381.42F, 429)    '60
                        grafik.DrawLine(stift, 408.21F, 0, 408.21F, 429)    '80

                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '10

                        lblXmin.Text = "1"
                        lblX13.Text = ""
                        lblXhalb.Text = "10"
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                    Case "5"
                        ' 149.93 marks 5 and 364.43 marks 50.
                        grafik.DrawLine(stift, 149.93F, 0, 149.93F, 429)    '5
                        grafik.DrawLine(stift, 364.43F, 0, 364.43F, 429)    '50

                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '10, halb

                        lblXmin.Text = "1"
                        lblX13.Text = ""
                        lblXhalb.Text = "10"
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                    Case "10"
                        ' Only the bold bound for 10 is drawn on this path.
                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '10, halb
                        lblXmin.Text = "1"
                        lblX13.Text = ""
                        lblXhalb.Text = "10"
                        lblX23.Text = ""
                        lblXmax.Text = "100"
                End Select

                ' The pen leaves this case at width 2.
                stift.Width = 2
            ' Two decades from 10 to 1000. Here 64.56 marks 20, 214.5 marks 100 and 419.18 marks
            ' 900.
            Case "10-100-1000log"
                ' The thin pen is used for the inner lines of both decades.
                stift.Width = 1
                Select Case txtXA.Text
                    Case "1"
                        grafik.DrawLine(stift, 64.56F, 0, 64.56F, 429)    '20
                        grafik.DrawLine(stift, 102.34F, 0, 102.34F, 429)    '30
                        grafik.DrawLine(stift, 129.15F, 0, 129.15F, 429)    '40
                        grafik.DrawLine(stift, 149.93F, 0, 149.93F, 429)    '50
                        grafik.DrawLine(stift, 166.92F, 0, 166.92F, 429)    '60
                        grafik.DrawLine(stift, 181.27F, 0, 181.27F, 429)    '70
                        grafik.DrawLine(stift, 193.71F, 0, 193.71F, 429)    '80
                        grafik.DrawLine(stift, 204.68F, 0, 204.68F, 429)    '90

                        ' 279.06 marks 200, the first line above the bound at 100.
                        grafik.DrawLine(stift, 279.06F, 0, 279.06F, 429)    '200
                        grafik.DrawLine(stift, 316.84F, 0, 316.84F, 429)    '300
                        grafik.DrawLine(stift, 343.65F, 0, 343.65F, 429)    '400
                        grafik.DrawLine(stift, 364.43F, 0, 364.43F, 429)    '500
                        grafik.DrawLine(stift, 381.42F, 0, 381.42F, 429)    '600
                        grafik.DrawLine(stift, 395.77F, 0, 395.77F, 429)    '700
                        grafik.DrawLine(stift, 408.21F, 0, 408.21F, 429)    '800
                        grafik.DrawLine(stift, 419.18F, 0, 419.18F, 429)    '900

                        ' The bold width is set after all thin lines of this spacing.
                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '100

                        ' The labels read 10, 100 and 1000. lblX13 and lblX23 stay empty, as in
                        ' every two-decade range.
                        lblXmin.Text = "10"
                        lblX13.Text = ""
                        lblXhalb.Text = "100"
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                    Case "2"

                        grafik.DrawLine(stift, 64.56F, 0, 64.56F, 429)    '20
                        grafik.DrawLine(stift, 129.15F, 0, 129.15F, 429)    '40
                        grafik.DrawLine(stift, 166.92F, 0, 166.92F, 429)    '60
                        grafik.DrawLine(stift, 193.71F, 0, 193.71F, 429)    '80

                        grafik.DrawLine(stift, 279.06F, 0, 279.06F, 429)    '200
                        grafik.DrawLine(stift, 343.65F, 0, 343.65F, 429)    '400

                        grafik.DrawLine(stift, 381.42F, 0, 381.42F, 429)    '600
                        grafik.DrawLine(stift, 408.21F, 0, 408.21F, 429)    '800

                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '100

                        lblXmin.Text = "10"
                        lblX13.Text = ""
                        lblXhalb.Text = "100"
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                    Case "5"
                        ' 149.93 marks 50 and 364.43 marks 500.
                        grafik.DrawLine(stift, 149.93F, 0, 149.93F, 429)    '50
                        grafik.DrawLine(stift, 364.43F, 0, 364.43F, 429)    '500

                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '100, halb

                        lblXmin.Text = "10"
                        lblX13.Text = ""
                        lblXhalb.Text = "100"
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                    Case "10"
                        ' Only the bold bound for 100 is drawn.
                        stift.Width = 2
                        grafik.DrawLine(stift, 214.5F, 0, 214.5F, 429)    '100, halb
                        lblXmin.Text = "10"
                        lblX13.Text = ""
                        lblXhalb.Text = "100"
                        lblX23.Text = ""
                        lblXmax.Text = "1000"
                End Select

                stift.Width = 2

            ' Three decades of 143 px each, 429 / 3. The two inner decade boundaries are bold and
            ' their values go to lblX13 and lblX23. lblXhalb stays empty because the middle,
            ' 214.5, lies 71.5 px into the middle decade, about 3.16 times its start, where no
            ' grid value falls.
            Case "0,001-0,01-0,1-1log"
                ' The thin pen is used for the 24 inner lines of the three decades. Width 2 is set
                ' only for the two bounds at 143 and 286.
                stift.Width = 1
                ' Exact matching of txtXA.Text again. Each spacing draws its thin lines first and
                ' then the two bold bounds.
                Select Case txtXA.Text
                    Case "1"
                        ' Within a decade a value lies at 143 * log10(v / decade start). For
                        ' example 0,002 gives 143 * 0.30103 = 43.04, and 0,009 gives 143 *
                        ' 0.95424, about 136.45.
                        grafik.DrawLine(stift, 43.04F, 0, 43.04F, 429)    '0,002
                        ' 143 * log10(3) = 143 * 0.47712, about 68.22, the line for 0,003.
                        grafik.DrawLine(stift, 68.22F, 0, 68.22F, 429)    '0,003

                        ' 143 * log10(4) = 143 * 0.60206, about 86.1, the line for 0,004.
                        grafik.DrawLine(stift, 86.1F, 0, 86.1F, 429)    '0,004
                        ' 143 * log10(5) = 143 * 0.69897, about 99.96, the line for 0,005.
                        grafik.DrawLine(stift, 99.96F, 0, 99.96F, 429)    '0,005
                        ' 143 * log10(6) = 143 * 0.77815, about 111.28, the line for 0,006.
                        grafik.DrawLine(stift, 111.28F, 0, 111.28F, 429)    '0,006
                        ' 143 * log10(7) = 143 * 0.84510, about 120.85, the line for 0,007.
                        grafik.DrawLine(stift, 120.85F, 0, 120.85F, 429)    '0,007
                        ' 143 * log10(8) = 143 * 0.90309, about 129.14. Because log10(8) / 3 =
                        ' log10(2), this x matches the one-decade line for 2 * xmin.
                        grafik.DrawLine(stift, 129.14F, 0, 129.14F, 429)    '0,008
                        grafik.DrawLine(stift, 136.45F, 0, 136.45F, 429)    '0,009


                        ' The second decade repeats the first shifted by 143, so 0,02 is at 143 +
                        ' 43.04 = 186.04.
                        grafik.DrawLine(stift, 186.04F, 0, 186.04F, 429)    '0,02
                        ' 143 + 68.22 = 211.22, the line for 0,03. It lies just left of the middle
                        ' 214.5, which carries no label in this range.
                        grafik.DrawLine(stift, 211.22F, 0, 211.22F, 429)    '0,03

                        ' 143 + 86.1 = 229.1, the line for 0,04.
                        grafik.DrawLine(stift, 229.1F, 0, 229.1F, 429)    '0,04
                        ' 143 + 99.96 = 242.96, the line for 0,05.
                        grafik.DrawLine(stift, 242.96F, 0, 242.96F, 429)    '0,05
                        ' 143 + 111.28 = 254.28, the line for 0,06.
                        grafik.DrawLine(stift, 254.28F, 0, 254.28F, 429)    '0,06
                        ' 143 + 120.85 = 263.85, the line for 0,07.
                        grafik.DrawLine(stift, 263.85F, 0, 263.85F, 429)    '0,07
                        ' 143 + 129.14 = 272.14, the line for 0,08.
                        grafik.DrawLine(stift, 272.14F, 0, 272.14F, 429)    '0,08
                        ' 143 + 136.45 = 279.45, the line for 0,09, just left of the bold bound at
                        ' 286.
                        grafik.DrawLine(stift, 279.45F, 0, 279.45F, 429)    '0,09


                        ' The third decade is shifted by 286, so 0,2 is at 286 + 43.04 = 329.04.
                        grafik.DrawLine(stift, 329.04F, 0, 329.04F, 429)    '0,2
                        ' 286 + 68.22 = 354.22, the line for 0,3.
                        grafik.DrawLine(stift, 354.22F, 0, 354.22F, 429)    '0,3

                        ' 286 + 86.1 = 372.1, the line for 0,4.
                        grafik.DrawLine(stift, 372.1F, 0, 372.1F, 429)    '0,4
                        ' 286 + 99.96 = 385.96, the line for 0,5.
                        grafik.DrawLine(stift, 385.96F, 0, 385.96F, 429)    '0,5
                        ' 286 + 111.28 = 397.28, the line for 0,6.
                        grafik.DrawLine(stift, 397.28F, 0, 397.28F, 429)    '0,6
                        ' 286 + 120.85 = 406.85, the line for 0,7.
                        grafik.DrawLine(stift, 406.85F, 0, 406.85F, 429)    '0,7
                        ' 286 + 129.14 = 415.14, the line for 0,8.
                        grafik.DrawLine(stift, 415.14F, 0, 415.14F, 429)    '0,8
                        ' 286 + 136.45 = 422.45, the line for 0,9, the last inner line before the
                        ' right edge.
                        grafik.DrawLine(stift, 422.45F, 0, 422.45F, 429)    '0,9

                        ' The bold width is set only after all 24 thin lines, so the bounds are
                        ' the only 2 px lines.
                        stift.Width = 2
                        ' 143 and 286 are exact thirds of 429 and mark 0,01 and 0,1, the values
                        ' written to lblX13 and lblX23 below.
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '0,01
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '0,1

                        ' The labels read 0,001, 0,01, 0,1 and 1 at x = 0, 143, 286 and 429.
                        lblXmin.Text = "0,001"
                        lblX13.Text = "0,01"
                        lblXhalb.Text = ""
                        lblX23.Text = "0,1"
                        lblXmax.Text = "1"
                    Case "2"
                        ' Spacing "2" keeps 2, 4, 6 and 8 times each decade start: 43.04, 86.1,
                        ' 111.28 and 129.14, then the same plus 143 and plus 286.
                        grafik.DrawLine(stift, 43.04F, 0, 43.04F, 429)     '0,002
                        ' 86.1 marks 0,004, about 143 * log10(4).
                        grafik.DrawLine(stift, 86.1F, 0, 86.1F, 429)    '0,004
                        grafik.DrawLine(stift, 111.28F, 0, 111.28F, 429)    '0,006
                        grafik.DrawLine(stift, 129.14F, 0, 129.14F, 429)    '0,008

                        ' 186.04 = 143 + 43.04, the line for 0,02.
                        grafik.DrawLine(stift, 186.04F, 0, 186.04F, 429)    '0,02
                        grafik.DrawLine(stift, 229.1F, 0, 229.1F, 429)   '0,04
                        grafik.DrawLine(stift, 254.28F, 0, 254.28F, 429)    '0,06
                        grafik.DrawLine(stift, 272.14F, 0, 272.14F, 429)    '0,08


                        ' 286 + 43.04 = 329.04, the line for 0,2.
                        grafik.DrawLine(stift, 329.04F, 0, 329.04F, 429)    '0,2
                        grafik.DrawLine(stift, 372.1F, 0, 372.1F, 429)    '0,4
                        grafik.DrawLine(stift, 397.28F, 0, 397.28F, 429)    '0,6
                        grafik.DrawLine(stift, 415.14F, 0, 415.14F, 429)    '0,8

                        ' Raised to 2 only after the twelve thin lines of spacing "2".
                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '0,01
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '0,1

                        lblXmin.Text = "0,001"
                        lblX13.Text = "0,01"
                        lblXhalb.Text = ""
                        lblX23.Text = "0,1"
                        lblXmax.Text = "1"
                    Case "5"
                        ' Spacing "5" keeps one line per decade, at 99.96 + 143 * d for d = 0, 1,
                        ' 2.
                        grafik.DrawLine(stift, 99.96F, 0, 99.96F, 429)    '0,005
                        ' 143 + 99.96 = 242.96, the line for 0,05.
                        grafik.DrawLine(stift, 242.96F, 0, 242.96F, 429)    '0,05
                        ' 286 + 99.96 = 385.96, the line for 0,5.
                        grafik.DrawLine(stift, 385.96F, 0, 385.96F, 429)    '0,5

                        ' The two bounds are bold for spacing "5" as well.
                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '0,01
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '0,1

                        lblXmin.Text = "0,001"
                        lblX13.Text = "0,01"
                        lblXhalb.Text = ""
                        lblX23.Text = "0,1"
                        lblXmax.Text = "1"
                    ' Spacing "10" draws only the two bold decade boundaries.
                    Case "10"
                        ' The thin width set before the inner Select goes unused here; only the
                        ' two bold bounds are drawn.
                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '0,01
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '0,1

                        lblXmin.Text = "0,001"
                        lblX13.Text = "0,01"
                        lblXhalb.Text = ""
                        lblX23.Text = "0,1"
                        lblXmax.Text = "1"
                End Select

            ' Same positions and widths as the 0,001-0,01-0,1-1 range; only the label texts move
            ' one decade up.
            Case "0,01-0,1-1-10log"
                ' Three decades from 0,01 to 10. Here 43.04 marks 0,02, 186.04 marks 0,2 and
                ' 329.04 marks 2.
                stift.Width = 1
                ' The spacing is matched as in the range below, with the same lines per spacing.
                Select Case txtXA.Text
                    Case "1"
                        grafik.DrawLine(stift, 43.04F, 0, 43.04F, 429)    '0,02
                        grafik.DrawLine(stift, 68.22F, 0, 68.22F, 429)    '0,03

                        grafik.DrawLine(stift, 86.1F, 0, 86.1F, 429)    '0,04
                        grafik.DrawLine(stift, 99.96F, 0, 99.96F, 429)    '0,05
                        grafik.DrawLine(stift, 111.28F, 0, 111.28F, 429)    '0,06
                        grafik.DrawLine(stift, 120.85F, 0, 120.85F, 429)    '0,07
                        grafik.DrawLine(stift, 129.14F, 0, 129.14F, 429)    '0,08
                        grafik.DrawLine(stift, 136.45F, 0, 136.45F, 429)    '0,09

                        ' 186.04 = 143 + 43.04 marks 0,2.
                        grafik.DrawLine(stift, 186.04F, 0, 186.04F, 429)    '0,2
                        grafik.DrawLine(stift, 211.22F, 0, 211.22F, 429)    '0,3

                        grafik.DrawLine(stift, 229.1F, 0, 229.1F, 429)    '0,4
                        grafik.DrawLine(stift, 242.96F, 0, 242.96F, 429)    '0,5
                        grafik.DrawLine(stift, 254.28F, 0, 254.28F, 429)    '0,6
                        grafik.DrawLine(stift, 263.85F, 0, 263.85F, 429)    '0,7
                        grafik.DrawLine(stift, 272.14F, 0, 272.14F, 429)    '0,8
                        grafik.DrawLine(stift, 279.45F, 0, 279.45F, 429)    '0,9


                        ' 329.04 = 286 + 43.04 marks 2.
                        grafik.DrawLine(stift, 329.04F, 0, 329.04F, 429)    '2
                        grafik.DrawLine(stift, 354.22F, 0, 354.22F, 429)    '3

                        grafik.DrawLine(stift, 372.1F, 0, 372.1F, 429)    '4
                        grafik.DrawLine(stift, 385.96F, 0, 385.96F, 429)    '5
                        grafik.DrawLine(stift, 397.28F, 0, 397.28F, 429)    '6
                        grafik.DrawLine(stift, 406.85F, 0, 406.85F, 429)    '7
                        grafik.DrawLine(stift, 415.14F, 0, 415.14F, 429)    '8
                        grafik.DrawLine(stift, 422.45F, 0, 422.45F, 429)    '9

                        ' The bold width is set after the 24 thin lines.
                        stift.Width = 2
                        ' 143 marks 0,1 and 286 marks 1, the values written to lblX13 and lblX23.
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '0,1
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '1

                        lblXmin.Text = "0,01"
                        lblX13.Text = "0,1"
                        lblXhalb.Text = ""
                        lblX23.Text = "1"
                        lblXmax.Text = "10"
                    Case "2"
                        grafik.DrawLine(stift, 43.04F, 0, 43.04F, 429)     '0,02
                        grafik.DrawLine(stift, 86.1F, 0, 86.1F, 429)    '0,04
                        grafik.DrawLine(stift, 111.28F, 0, 111.28F, 429)    '0,06
                        grafik.DrawLine(stift, 129.14F, 0, 129.14F, 429)    '0,08

                        grafik.DrawLine(stift, 186.04F, 0, 186.04F, 429)    '0,2
                        grafik.DrawLine(stift, 229.1F, 0, 229.1F, 429)   '0,4
                        grafik.DrawLine(stift, 254.28F, 0, 254.28F, 429)    '0,6
                        grafik.DrawLine(stift, 272.14F, 0, 272.14F, 429)    '0,8


                        grafik.DrawLine(stift, 329.04F, 0, 329.04F, 429)    '2
                        grafik.DrawLine(stift, 372.1F, 0, 372.1F, 429)    '4
                        grafik.DrawLine(stift, 397.28F, 0, 397.28F, 429)    '6
                        grafik.DrawLine(stift, 415.14F, 0, 415.14F, 429)    '8

                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '0,1
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '1

                        lblXmin.Text = "0,01"
                        lblX13.Text = "0,1"
                        lblXhalb.Text = ""
                        lblX23.Text = "1"
                        lblXmax.Text = "10"
                    Case "5"
                        ' One line per decade: 0,05, 0,5 and 5 at 99.96 plus 0, 143 or 286.
                        grafik.DrawLine(stift, 99.96F, 0, 99.96F, 429)    '0,05
                        grafik.DrawLine(stift, 242.96F, 0, 242.96F, 429)    '0,5
                        grafik.DrawLine(stift, 385.96F, 0, 385.96F, 429)    '5

                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '0,1
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '1

                        lblXmin.Text = "0,01"
                        lblX13.Text = "0,1"
                        lblXhalb.Text = ""
                        lblX23.Text = "1"
                        lblXmax.Text = "10"
                    Case "10"
                        ' Only the two bold bounds for 0,1 and 1 are drawn.
                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '0,1
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '1

                        lblXmin.Text = "0,01"
                        lblX13.Text = "0,1"
                        lblXhalb.Text = ""
                        lblX23.Text = "1"
                        lblXmax.Text = "10"
                End Select

            ' Same three-decade table again, labelled from 0,1 to 100.
            Case "0,1-1-10-100log"
                ' Three decades from 0,1 to 100. Here 43.04 marks 0,2, 186.04 marks 2 and 329.04
                ' marks 20.
                stift.Width = 1
                ' The spacings select the same subsets of the 24 thin lines as in the two ranges
                ' below.
                Select Case txtXA.Text
                    Case "1"
                        grafik.DrawLine(stift, 43.04F, 0, 43.04F, 429)    '0,2
                        grafik.DrawLine(stift, 68.22F, 0, 68.22F, 429)    '0,3

                        grafik.DrawLine(stift, 86.1F, 0, 86.1F, 429)    '0,4
                        grafik.DrawLine(stift, 99.96F, 0, 99.96F, 429)    '0,5
                        grafik.DrawLine(stift, 111.28F, 0, 111.28F, 429)    '0,6
                        grafik.DrawLine(stift, 120.85F, 0, 120.85F, 429)    '0,7
                        grafik.DrawLine(stift, 129.14F, 0, 129.14F, 429)    '0,8
                        grafik.DrawLine(stift, 136.45F, 0, 136.45F, 429)    '0,9

                        grafik.DrawLine(stift, 186.04F, 0, 186.04F, 429)    '2
                        grafik.DrawLine(stift, 211.22F, 0, 211.22F, 429)    '3

                        grafik.DrawLine(stift, 229.1F, 0, 229.1F, 429)    '4
                        grafik.DrawLine(stift, 242.96F, 0, 242.96F, 429)    '5
                        grafik.DrawLine(stift, 254.28F, 0, 254.28F, 429)    '6
                        grafik.DrawLine(stift, 263.85F, 0, 263.85F, 429)    '7
                        grafik.DrawLine(stift, 272.14F, 0, 272.14F, 429)    '8
                        grafik.DrawLine(stift, 279.45F, 0, 279.45F, 429)    '9


                        grafik.DrawLine(stift, 329.04F, 0, 329.04F, 429)    '20
                        grafik.DrawLine(stift, 354.22F, 0, 354.22F, 429)    '30

                        grafik.DrawLine(stift, 372.1F, 0, 372.1F, 429)    '40
                        grafik.DrawLine(stift, 385.96F, 0, 385.96F, 429)    '50
                        grafik.DrawLine(stift, 397.28F, 0, 397.28F, 429)    '60
                        grafik.DrawLine(stift, 406.85F, 0, 406.85F, 429)    '70
                        grafik.DrawLine(stift, 415.14F, 0, 415.14F, 429)    '80
                        grafik.DrawLine(stift, 422.45F, 0, 422.45F, 429)    '90

                        ' The bold width is set after all thin lines.
                        stift.Width = 2
                        ' 143 marks 1 and 286 marks 10, matching lblX13 and lblX23.
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '1
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '10

                        ' The labels read 0,1, 1, 10 and 100 at x = 0, 143, 286 and 429.
                        lblXmin.Text = "0,1"
                        lblX13.Text = "1"
                        lblXhalb.Text = ""
                        lblX23.Text = "10"
                        lblXmax.Text = "100"
                    Case "2"
                        grafik.DrawLine(stift, 43.04F, 0, 43.04F, 429)     '0,2
                        grafik.DrawLine(stift, 86.1F, 0, 86.1F, 429)    '0,4
                        grafik.DrawLine(stift, 111.28F, 0, 111.28F, 429)    '0,6
                        grafik.DrawLine(stift, 129.14F, 0, 129.14F, 429)    '0,8

                        grafik.DrawLine(stift, 186.04F, 0, 186.04F, 429)    '2
                        grafik.DrawLine(stift, 229.1F, 0, 229.1F, 429)   '4
                        grafik.DrawLine(stift, 254.28F, 0, 254.28F, 429)    '6
                        grafik.DrawLine(stift, 272.14F, 0, 272.14F, 429)    '8


                        grafik.DrawLine(stift, 329.04F, 0, 329.04F, 429)    '20
                        grafik.DrawLine(stift, 372.1F, 0, 372.1F, 429)    '40
                        grafik.DrawLine(stift, 397.28F, 0, 397.28F, 429)    '60
                        grafik.DrawLine(stift, 415.14F, 0, 415.14F, 429)    '80

                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '1
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '10

                        lblXmin.Text = "0,1"
                        lblX13.Text = "1"
                        lblXhalb.Text = ""
                        lblX23.Text = "10"
                        lblXmax.Text = "100"
                    Case "5"
                        ' 99.96 marks 0,5, 242.96 marks 5 and 385.96 marks 50.
                        grafik.DrawLine(stift, 99.96F, 0, 99.96F, 429)    '0,5
                        grafik.DrawLine(stift, 242.96F, 0, 242.96F, 429)    '5
                        grafik.DrawLine(stift, 385.96F, 0, 385.96F, 429)    '50

                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '1
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '10

                        lblXmin.Text = "0,1"
                        lblX13.Text = "1"
                        lblXhalb.Text = ""
                        lblX23.Text = "10"
                        lblXmax.Text = "100"
                    Case "10"
                        ' Only the two bold bounds are drawn for spacing "10".
                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '1
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '10

                        lblXmin.Text = "0,1"
                        lblX13.Text = "1"
                        lblXhalb.Text = ""
                        lblX23.Text = "10"
                        lblXmax.Text = "100"
                End Select

            ' Same three-decade table again, labelled from 1 to 1000.
            Case "1-10-100-1000log"
                ' Three decades from 1 to 1000. With xmin = 1 a position is simply 143 * log10(v).
                ' For example 30 gives 143 * 1.47712, about 211.22.
                stift.Width = 1
                ' The spacings select the same subsets of lines as in the other three-decade
                ' ranges.
                Select Case txtXA.Text
                    Case "1"
                        ' 43.04 is 143 * log10(2), the line for 2.
                        grafik.DrawLine(stift, 43.04F, 0, 43.04F, 429)    '2
                        grafik.DrawLine(stift, 68.22F, 0, 68.22F, 429)    '3

                        grafik.DrawLine(stift, 86.1F, 0, 86.1F, 429)    '4
                        grafik.DrawLine(stift, 99.96F, 0, 99.96F, 429)    '5
                        grafik.DrawLine(stift, 111.28F, 0, 111.28F, 429)    '6
                        grafik.DrawLine(stift, 120.85F, 0, 120.85F, 429)    '7
                        grafik.DrawLine(stift, 129.14F, 0, 129.14F, 429)    '8
                        grafik.DrawLine(stift, 136.45F, 0, 136.45F, 429)    '9

                        grafik.DrawLine(stift, 186.04F, 0, 186.04F, 429)    '20
                        grafik.DrawLine(stift, 211.22F, 0, 211.22F, 429)    '30

                        grafik.DrawLine(stift, 229.1F, 0, 229.1F, 429)    '40
                        grafik.DrawLine(stift, 242.96F, 0, 242.96F, 429)    '50
                        grafik.DrawLine(stift, 254.28F, 0, 254.28F, 429)    '60
                        grafik.DrawLine(stift, 263.85F, 0, 263.85F, 429)    '70
                        grafik.DrawLine(stift, 272.14F, 0, 272.14F, 429)    '80
                        grafik.DrawLine(stift, 279.45F, 0, 279.45F, 429)    '90


                        ' 329.04 = 143 * log10(200) = 143 * 2.30103, the line for 200.
                        grafik.DrawLine(stift, 329.04F, 0, 329.04F, 429)    '200
                        grafik.DrawLine(stift, 354.22F, 0, 354.22F, 429)    '300

                        grafik.DrawLine(stift, 372.1F, 0, 372.1F, 429)    '400
                        grafik.DrawLine(stift, 385.96F, 0, 385.96F, 429)    '500
                        grafik.DrawLine(stift, 397.28F, 0, 397.28F, 429)    '600
                        grafik.DrawLine(stift, 406.85F, 0, 406.85F, 429)    '700
                        grafik.DrawLine(stift, 415.14F, 0, 415.14F, 429)    '800
                        grafik.DrawLine(stift, 422.45F, 0, 422.45F, 429)    '900

                        ' The bold width is set after the 24 thin lines.
                        stift.Width = 2
                        ' 143 = 143 * log10(10) and 286 = 143 * log10(100), the two inner decade
                        ' bounds.
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '10
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '100

                        lblXmin.Text = "1"
                        lblX13.Text = "10"
                        lblXhalb.Text = ""
                        lblX23.Text = "100"
                        ' xmax 1000 lies at 143 * log10(1000) = 429, the right edge.
                        lblXmax.Text = "1000"
                    Case "2"
                        grafik.DrawLine(stift, 43.04F, 0, 43.04F, 429)     '2
                        grafik.DrawLine(stift, 86.1F, 0, 86.1F, 429)    '4
                        grafik.DrawLine(stift, 111.28F, 0, 111.28F, 429)    '6
                        grafik.DrawLine(stift, 129.14F, 0, 129.14F, 429)    '8

                        grafik.DrawLine(stift, 186.04F, 0, 186.04F, 429)    '20
                        grafik.DrawLine(stift, 229.1F, 0, 229.1F, 429)   '40
                        grafik.DrawLine(stift, 254.28F, 0, 254.28F, 429)    '60
                        grafik.DrawLine(stift, 272.14F, 0, 272.14F, 429)    '80


                        grafik.DrawLine(stift, 329.04F, 0, 329.04F, 429)    '200
                        grafik.DrawLine(stift, 372.1F, 0, 372.1F, 429)    '400
                        grafik.DrawLine(stift, 397.28F, 0, 397.28F, 429)    '600
                        grafik.DrawLine(stift, 415.14F, 0, 415.14F, 429)    '800

                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '10
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '100

                        lblXmin.Text = "1"
                        lblX13.Text = "10"
                        lblXhalb.Text = ""
                        lblX23.Text = "100"
                        lblXmax.Text = "1000"
                    Case "5"
                        ' 99.96 marks 5, 242.96 marks 50 and 385.96 marks 500.
                        grafik.DrawLine(stift, 99.96F, 0, 99.96F, 429)    '5
                        grafik.DrawLine(stift, 242.96F, 0, 242.96F, 429)    '50
                        grafik.DrawLine(stift, 385.96F, 0, 385.96F, 429)    '500

                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '10
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '100

                        lblXmin.Text = "1"
                        lblX13.Text = "10"
                        lblXhalb.Text = ""
                        lblX23.Text = "100"
                        lblXmax.Text = "1000"
                    Case "10"
                        ' Only the bold bounds for 10 and 100 are drawn.
                        stift.Width = 2
                        grafik.DrawLine(stift, 143, 0, 143, 429)    '10
                        grafik.DrawLine(stift, 286, 0, 286, 429)    '100

                        lblXmin.Text = "1"
                        lblX13.Text = "10"
                        lblXhalb.Text = ""
                        lblX23.Text = "100"
                        lblXmax.Text = "1000"
                End Select

            Case Else
                ' The entry in txtIX1 matched none of the keys above, even with spaces removed.
                ' The message box is modal, so the labels below are cleared only after it is
                ' closed.
                MsgBox("Fehler im Definitionsbereich." + vbCrLf + "Bitte nur einen Eintrag aus der Liste wählen!", MsgBoxStyle.Critical, "Fehler im Definitionsbereich")
                ' dXmin, dXmax and bXlog keep these values after the method ends, because the Exit
                ' Sub below skips the call to XminXmaxYminYmax.
                dXmin = 0
                ' With dXmax also 0, both stored ends of the x range are equal, so the range has
                ' zero width.
                dXmax = 0
                ' bXlog is given 10 on this path. No valid case in this method assigns dXmin,
                ' dXmax or bXlog, so after a matched key they keep whatever values they already
                ' had.
                bXlog = 10
                ' All five labels are blanked, including lblXmin and lblXmax, which every valid
                ' range fills.
                lblXmin.Text = ""
                lblX13.Text = ""
                lblXhalb.Text = ""
                lblX23.Text = ""
                lblXmax.Text = ""
                ' This is the only way out that skips XminXmaxYminYmax. No line is drawn on this
                ' path, and lines already on lblBG are left untouched.
                Exit Sub
        End Select
        '*************************************************************
FEHLER:
        'berechnen, ob ganze und halbe Werte auf Achse stehen
        XminXmaxYminYmax()
        ' The normal fall-through and an error jump both reach this point. grafik is local and is
        ' not passed to XminXmaxYminYmax, so releasing it after that call affects nothing that
        ' method uses.
        grafik.Dispose()
        ' The pen is released last. It is created and used only inside this method.
        stift.Dispose()
    End Sub

End Class
