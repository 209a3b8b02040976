' Prints a two-page landscape report through the PrintPage event of pd2: page one draws a framed
' plot of a scan with grid lines, tick labels, titles and, when task_peak_search is set, peak
' markers, and page two draws a header block and three tables of peak rows taken from Form1's
' controls. One handler serves both pages and picks the page by the shared PageNumber, which it
' advances on each call and which must be 0 when the job starts. The curve is scaled either from
' ScanRange and YmaxPublic or from three NumericUpDown boxes, and in this method only the second
' mode writes the tick texts into set_label_arry that the axis labels then print. The peak search
' reads the ps_ arrays, leaves its results in the module's public peak arrays, pnPublic and the LA
' rows of set_label_arry, and prints each peak's spacing beside the curve. The title, the tick
' labels and the page-two texts other than the footer pass through Mid from landscapeSkip + 1,
' which trims that many leading characters.
Partial Module graph_printing

    ''' <summary>
    ''' Draws one page per call, the graph page on the first call and the data page on the second,
    ''' all at fixed coordinates. Fonts, string formats and the peak font are built again on every
    ''' call. The only state that links the two calls is held in module fields, chiefly PageNumber,
    ''' so the method cannot be asked for page two without first being called for page one.
    ''' </summary>
    Private Sub pd2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd2.PrintPage


        ' Every coordinate in this method assumes this unit. On a printer Display means hundredths
        ' of an inch, so the plot box of 910 by 610 prints at 9.1 by 6.1 inches, and the right
        ' tick labels reach 10.61 inches across.
        e.Graphics.PageUnit = GraphicsUnit.Display '...If this is not set to Display, The Font will be too small 


        ' PageNumber is kept outside the method and carries over between calls. It must be 0 when
        ' printing starts, because the graph page is drawn only when the first call sees 1. If it
        ' starts at 2 or more, neither page block runs, a blank page is sent and HasMorePages is
        ' False, so the job ends at once.
        PageNumber = PageNumber + 1
        ' On page one HasMorePages is True, so the print system calls again for page two. Page
        ' two, or any higher count, ends the job. The GraphDetails test after the page-one block
        ' can still turn page one's True into False.
        If PageNumber >= 2 Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

        ' Of this set, the tick labels use font8, all page-two texts use font9 and both footers
        ' use font6. The peak labels use peakLabelFont, which is built from the combo boxes below.
        Dim font8 As New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        Dim font7 As New Font("Microsoft Sans Serif", 7, FontStyle.Regular)
        Dim font6 As New Font("Microsoft Sans Serif", 6, FontStyle.Regular)
        Dim font9 As New Font("Microsoft Sans Serif", 9, FontStyle.Regular)
        Dim font10 As New Font("Microsoft Sans Serif", 10, FontStyle.Regular)
        Dim font11 As New Font("Microsoft Sans Serif", 11, FontStyle.Regular)
        Dim font12 As New Font("Microsoft Sans Serif", 12, FontStyle.Regular)

        ' All four formats use DirectionRightToLeft, so Near and Far swap sides. FormatLeft
        ' (Near) right-aligns text in its rectangle and FormatRight (Far) left-aligns it.
        ' That is why the left Y labels hug the plot edge at 91 and the right Y labels start
        ' at the edge at 1001. Dropping the flag would push both label columns away from the
        ' plot. FormatMiddle (Center) looks the same in either direction.
        Dim FormatLeft As New StringFormat(StringFormatFlags.DirectionRightToLeft)
        Dim FormatRight As New StringFormat(StringFormatFlags.DirectionRightToLeft)
        Dim FormatMiddle As New StringFormat(StringFormatFlags.DirectionRightToLeft)
        Dim FormatCenter As New StringFormat(StringFormatFlags.DirectionRightToLeft)

        ' The combo text picks a FontStyle value. Regular is 0, Bold is 1 and Italic is 2, which
        ' are the enum's own numbers, so the cast below gives the named style. Any other text,
        ' including an empty box, leaves style at 0 and gives Regular.
        Dim style As Integer
        If Form1.ComboBox3.Text = "Regular" Then style = 0
        If Form1.ComboBox3.Text = "Italic" Then style = 2
        If Form1.ComboBox3.Text = "Bold" Then style = 1
        ' ComboBox1 gives the family name and ComboBox2 the size in points. CSng throws
        ' InvalidCastException for an empty or non-numeric size, and the Font constructor rejects
        ' a size of 0 or less. This line runs on both page calls, so either failure stops the page
        ' before anything is drawn on it.
        Dim peakLabelFont As New Font(Form1.ComboBox1.Text, CSng(Form1.ComboBox2.Text), CType(style, FontStyle), GraphicsUnit.Point)

        FormatLeft.Alignment = StringAlignment.Near
        FormatRight.Alignment = StringAlignment.Far
        ' FormatMiddle centres the title, the X tick labels and the axis title. Centring looks the
        ' same under the right-to-left flag.
        FormatMiddle.Alignment = StringAlignment.Center

        ' Everything on the graph page lies inside this block. On the second call PageNumber is 2,
        ' so the block is skipped and control goes to the GraphDetails test.
        If PageNumber = 1 Then


            ' ShowGrid is read at print time. The plot is 910 wide and 610 high and is cut into
            ' ten 91-unit columns and ten 61-unit rows. Only the nine inner lines each way are
            ' drawn, because the plot rectangle drawn after the grid gives the outer edges and
            ' covers the grid ends.
            If ShowGrid Then
                Dim d As Integer
                'Vertical Lines
                For d = 91 To 819 Step 91
                    ' d takes the values 91, 182 up to 819, so the lines fall at x 182, 273 up to
                    ' 910. The tenth column ends at the right edge, 1001, which the box supplies.
                    ' Each line matches the centre of one X tick label, give or take one unit.
                    e.Graphics.DrawLine(Pens.LightSkyBlue, d + 91, 106, d + 91, 716)
                Next
                'Horizontal Lines
                For d = 61 To 549 Step 61
                    ' d runs from 61 to 549, so the lines fall at y 167 to 655 in steps of 61.
                    ' Each line meets the centre of one of the inner Y tick labels printed further
                    ' down.
                    e.Graphics.DrawLine(Pens.LightSkyBlue, 91, d + 106, 1001, d + 106)
                Next
            End If

            ' Outer frame from (45, 60) to (1047, 762). The title rectangle starts 20 units above
            ' its top edge, and the axis title rectangle, 744 to 764, sits across its bottom edge.
            e.Graphics.DrawRectangle(Pens.Black, 45, 60, 1002, 702)
            ' Plot box from x 91 to 1001 and y 106 to 716. Curve points are drawn with y flipped,
            ' so a count of 0 falls on 716 and the top of the scale on 106.
            e.Graphics.DrawRectangle(Pens.Black, 91, 106, 910, 610)

            ' rectf2 supplies the 910 and 610 that turn a scale range into data units per plot
            ' unit. It also supplies the label positions in the peak block.
            Dim rectf2 As New RectangleF(91, 106, 910, 610)
            ' CheckBox1 selects the automatic scale: X covers ScanRange starting at the first
            ' point's angle, and Y covers YmaxPublic. If both check boxes are set, both curves are
            ' drawn with the same pen, one over the other, because the jump out of this loop lands
            ' on the CheckBox2 test.
            If Form1.CheckBox1.CheckState = CheckState.Checked Then
                Dim scanR, ymaxR As Single
                ' scanR is angle per plot unit and ymaxR is counts per plot unit. For example,
                ' ScanRange 100 gives 100 / 910, about 0.1099, and YmaxPublic 1000 gives 1000 /
                ' 610, about 1.639. A ScanRange or YmaxPublic of 0 makes the ratio 0, and the
                ' divisions below then divide by zero.
                scanR = ScanRange / rectf2.Width
                ymaxR = YmaxPublic / rectf2.Height
                ' The GoTo leaves the loop when j reaches LimitX - 1, so segments are drawn for j
                ' up to LimitX - 2. With LimitX 1001 the last segment ends at point 1000. The
                ' label it jumps to is the CheckBox2 test, so leaving this way does not skip the
                ' manual curve.
                For j As Integer = 1 To LimitX
                    If LimitX = j + 1 Then GoTo skipgraph
                    ' Subtracting Angle(1) / scanR puts the first point on the left edge. Example:
                    ' Angle(1) is 10, Angle(j) is 60 and scanR is 100/910, so x1 is 455 and the
                    ' point prints at 546, the middle of the plot. A rawCPS of 500 with ymaxR
                    ' 1000/610 gives y1 305, which prints at 716 - 305 = 411.
                    x1 = Angle(j) / scanR - Angle(1) / scanR : y1 = rawCPS(j) / ymaxR
                    x2 = Angle(j + 1) / scanR - Angle(1) / scanR : y2 = rawCPS(j + 1) / ymaxR
                    ' x1, y1, x2, y2 and drawPen1 are module fields shared with the manual loop.
                    ' No clip region is set on the Graphics, so counts above YmaxPublic give y
                    ' values above 106 and draw outside the plot box.
                    e.Graphics.DrawLine(drawPen1, x1 + 91, 716 - y1, x2 + 91, 716 - y2)
                Next
            End If

skipgraph:
            ' CheckBox2 selects the manual scale. The start and stop angles come from
            ' NumericUpDown1 and NumericUpDown2 and the top count from NumericUpDown3. All three
            ' Value properties are Decimal and are converted on assignment.
            If Form1.CheckBox2.CheckState = CheckState.Checked Then
                Dim startScale, scalerange, scanR2, scanR3 As Single
                Dim stopScale, startyScale, yscalerange As Integer

                startScale = Form1.NumericUpDown1.Value
                ' startyScale turns the start angle into a point number counted from 1. Example:
                ' StartAngle 10, StepSize 0.02 and a start of 20 give (20 - 10) / 0.02 + 1 = 501.
                ' The Integer assignment rounds, so a start that falls between steps snaps to the
                ' nearest point. A start below StartAngle gives an index below 1.
                startyScale = ((Form1.NumericUpDown1.Value - StartAngle) / StepSize) + 1


                ' stopScale has no + 1, so it names the point one step before the stop angle. A
                ' stop of 40 gives (40 - 10) / 0.02 = 1500, whereas the point at 40 is 1501. With
                ' the skip in the loop below, the last segment drawn ends at point 1499.
                stopScale = (Form1.NumericUpDown2.Value - StartAngle) / StepSize
                ' scalerange is the angle span spread across 910 units. When NumericUpDown2 equals
                ' NumericUpDown1 the span is 0, scanR2 becomes 0 and the x divisions below divide
                ' by zero.
                scalerange = Form1.NumericUpDown2.Value - Form1.NumericUpDown1.Value
                ' yscalerange is the count at the top of the plot. It is converted from Decimal to
                ' Integer, so a fraction is rounded away.
                yscalerange = Form1.NumericUpDown3.Value


                ' These work like the automatic ratios. Example: a range of 20 to 40 gives
                ' scalerange 20 and scanR2 about 0.02198, and a top of 5000 gives scanR3 about
                ' 8.197.
                scanR2 = scalerange / rectf2.Width
                scanR3 = yscalerange / rectf2.Height
                ' Writes the 11 X tick texts, one for each column edge, to both the top and bottom
                ' label arrays. For 20 to 40 they read 20, 22 up to 40. Single arithmetic can
                ' produce values such as 21.99999, which rounding to two places prints as 22. The
                ' number becomes text on assignment.
                For i As Integer = 0 To 10
                    set_label_arry.xbScale(i + 1).Text = Math.Round(startScale + (scalerange / 10 * i), 2)
                    set_label_arry.xtScale(i + 1).Text = Math.Round(startScale + (scalerange / 10 * i), 2)
                Next
                ' The Y tick texts run from 0 to the top count in ten steps, rounded to whole
                ' counts. A top of 5000 gives 0, 500 up to 5000. Math.Round rounds halves to even,
                ' so a top of 25 gives 0, 2, 5, 8, 10, 12, 15, 18, 20, 22, 25.
                For j As Integer = 0 To 10
                    set_label_arry.ylScale(j + 1).Text = Math.Round((yscalerange / 10 * j), 0)
                    set_label_arry.yrScale(j + 1).Text = Math.Round((yscalerange / 10 * j), 0)
                Next

                ' Like the automatic loop, this stops one point before stopScale. It starts at
                ' the chosen start angle's own point, startyScale, so nothing is drawn left of
                ' the plot edge at 91.
                For k As Integer = startyScale To stopScale
                    ' k + 1 reaches at most stopScale - 1, so Angle and rawCPS must hold every
                    ' index from startyScale up to stopScale - 1. A stop angle beyond the data
                    ' reads past the last filled point.
                    If stopScale = k + 1 Then GoTo skipgraph2
                    ' x is measured from startScale, not from the first data point, so the start
                    ' angle sits on the left edge. Example: Angle(k) 30 with a start of 20 and
                    ' scanR2 20/910 gives x1 455, which prints at 546. A rawCPS of 2500 with
                    ' scanR3 5000/610 gives y1 305, which prints at 411.
                    x1 = Angle(k) / scanR2 - startScale / scanR2 : y1 = rawCPS(k) / scanR3
                    x2 = Angle(k + 1) / scanR2 - startScale / scanR2 : y2 = rawCPS(k + 1) / scanR3
                    ' As with the automatic curve, nothing is clipped. Points beyond the
                    ' NumericUpDown3 top, or beyond the stop angle's x position, are drawn outside
                    ' the plot box.
                    e.Graphics.DrawLine(drawPen1, x1 + 91, 716 - y1, x2 + 91, 716 - y2)
                Next

skipgraph2:
            End If
            ' The peak search runs each time page one is printed while task_peak_search is set.
            ' Every run overwrites the module's public peak arrays, pnPublic and the LA label
            ' rows. It reads ps_Angle, ps_Spacing and ps_CPS over nS points, starting at index 1.
            If task_peak_search Then

                ' The local arrays hold indexes 0 to 1000. Candidates are stored up to slot
                ' fullWindows + 1, so nS / windowWidth must stay below 1000.
                Dim pkList(1000) As Integer
                ' pkNumber counts the candidates that pass the height cut. When the filter loop
                ' ends it is the number of rows written to the public arrays before merging.
                Dim pkNumber As Integer = 0
                Dim pkAngle(1000), pkSpacing(1000) As Single
                Dim pkCps(1000) As Integer
                ' halfHeight is an Integer, so half of an odd count is rounded with halves going
                ' to even: a count of 301 gives 150 and 303 gives 152.
                Dim halfHeight, samplesPerDegree, k As Integer
                ' These arrays are resized to 72 further down. If more than 72 rows survive
                ' merging, the write past slot 72 throws IndexOutOfRangeException. The limit of 72
                ' matches the 72 rows that are cleared below and printed on page two.
                Dim mergedAngle(), mergedSpacing(), mergedWidth() As Single
                Dim mergedCPS() As Integer
                Dim ktc, ktcLeft, ktcRight As Integer



                ' String times number is converted by VB at run time. An empty or non-numeric
                ' box throws InvalidCastException. Example: a width of "2" gives a 20-point
                ' window, and a height of "5" gives a cut of 100 counts. windowWidth must come out
                ' at least 1, because a 0 makes nS / windowWidth infinite and the Integer
                ' conversion below overflows.
                Dim windowWidth As Integer = CInt(Form1.tb_psWidth.Text * 10)
                Dim heightCut As Integer = CInt(Form1.tb_psHeight.Text * 20)

                ' With nS 1001 and windowWidth 20 there are 50 full windows and 1 leftover point.
                Dim fullWindows As Integer = Int(nS / windowWidth)
                Dim leftoverSamples As Integer = nS - fullWindows * windowWidth

                Dim maxIndex, windowEnd, lCount, kCount, jCount As Integer
                ' Splits the scan into fullWindows windows of windowWidth points, 1..20, 21..40
                ' and so on when windowWidth is 20, and keeps the highest point of each window as a
                ' candidate peak. Each window yields exactly one candidate, even when the
                ' window has no real peak; the height cut further down removes the weak ones.
                For lCount = 1 To fullWindows
                    ' maxIndex starts at the first index of window lCount and windowEnd is its
                    ' last index. With windowWidth 20, window 3 covers 41 to 60.
                    maxIndex = (1 + (windowWidth * (lCount - 1)))
                    windowEnd = windowWidth * lCount
                    For kCount = maxIndex To windowEnd
                        ' maxIndex starts at the window start and follows the maximum. Each point
                        ' is compared with the best found so far, not with the window start. The
                        ' test is strict, so on equal counts the earliest point in the window
                        ' wins.
                        If ps_CPS(maxIndex) < ps_CPS(kCount) Then maxIndex = kCount
                    Next

                    ' The candidate of window lCount goes into slot lCount of the local arrays, so
                    ' slots 1 to fullWindows are filled in window order. pkList keeps the point's
                    ' index, which kept peaks later copy into pkHWDPublic.
                    pkAngle(lCount) = ps_Angle(maxIndex)
                    pkSpacing(lCount) = ps_Spacing(maxIndex)
                    pkCps(lCount) = ps_CPS(maxIndex)
                    pkList(lCount) = maxIndex

                Next


                ' After a For loop the counter is one past its end value. Here kCount is
                ' windowWidth * fullWindows + 1 and lCount is fullWindows + 1. If fullWindows is 0
                ' the outer loop never runs, kCount keeps its initial 0, and the search below
                ' starts at index 1. The leftover candidate takes slot lCount, the last one the
                ' filter reads.
                maxIndex = kCount + 1
                ' When leftoverSamples is 0 or 1 this loop has no passes and maxIndex stays at
                ' kCount + 1. When no points are left over, that index is nS + 2, and the reads
                ' below still use it. With nS 1005 and windowWidth 20, kCount is 1001 and jCount
                ' runs from 1002 to 1005.
                For jCount = 1 + kCount To leftoverSamples + kCount - 1
                    If ps_CPS(maxIndex) < ps_CPS(jCount) Then maxIndex = jCount
                Next

                ' The leftover candidate fills slot fullWindows + 1, the last slot the filter loop
                ' reads. Its count is read from rawCPS, the array the curve is drawn from.
                pkAngle(lCount) = ps_Angle(maxIndex)
                pkSpacing(lCount) = ps_Spacing(maxIndex)
                pkCps(lCount) = rawCPS(maxIndex)
                pkList(lCount) = maxIndex

                ' The number of points in one unit of angle, rounded to Integer. A StepSize of
                ' 0.02 gives 50, so each half-height search reaches at most one
                ' angle unit either side of the peak. A StepSize of 0 overflows, and a
                ' StepSize above 2 gives 0, so no walk takes place.
                samplesPerDegree = 1 / StepSize

                ' mCount visits every candidate slot from 1 to fullWindows + 1. With 50 full
                ' windows that is 51 candidates, one of which comes from the leftover search.
                For mCount As Integer = 1 To fullWindows + 1
                    ' Only candidates strictly above heightCut are kept. They are packed
                    ' from slot 1 upward in the public arrays, so pkNumber is the count kept
                    ' so far.
                    If pkCps(mCount) > heightCut Then
                        ' A kept candidate is copied to slot pkNumber of the public arrays.
                        ' pkHWDPublic first receives the point index from pkList. The width
                        ' computed after the If replaces that index.
                        pkNumber += 1
                        pkAngleNew(pkNumber) = pkAngle(mCount)
                        pkSpNewPublic(pkNumber) = pkSpacing(mCount)
                        pkCpsPublic(pkNumber) = pkCps(mCount)
                        pkHWDPublic(pkNumber) = pkList(mCount)
                        ' Half of the kept peak's count is the level that the two walks below
                        ' compare against.
                        halfHeight = pkCpsPublic(pkNumber) / 2
                        ' Finds ktc, the first index whose ps_Angle equals the candidate's angle.
                        ' If no point matches, the For counter ends at nS + 1 and both walks start
                        ' from there.
                        For ktc = 1 To nS
                            If pkAngleNew(pkNumber) = ps_Angle(ktc) Then Exit For
                        Next
                        ' Walks toward lower indexes, at most samplesPerDegree points, and stops at
                        ' the first point strictly below half height. If the signal never
                        ' falls below half height in that span, the For counter ends one past
                        ' the limit, at ktc - samplesPerDegree - 1. That index is then stored in
                        ' pkWL.
                        For ktcLeft = ktc To ktc - samplesPerDegree Step -1
                            ' The test is strict, so a point exactly at half height does not stop
                            ' the walk. A peak within samplesPerDegree + 1 points of index 1 makes
                            ' the walk read index 0 or below.
                            If halfHeight > ps_CPS(ktcLeft) Then Exit For
                        Next
                        ' pkWL holds the left stop as a point index, not as an angle. The width
                        ' line below turns it into an angle.
                        pkWL(pkNumber) = ktcLeft
                        ' Same search toward higher indexes. If nothing falls below half
                        ' height, ktcRight ends at ktc + samplesPerDegree + 1. The higher index
                        ' goes to pkWR, so pkWR is always at or above pkWL.
                        For ktcRight = ktc To ktc + samplesPerDegree
                            ' The same strict test is used here. A flat stretch sitting exactly at
                            ' half height keeps the walk going up to its limit, and a peak near nS
                            ' makes it read past nS.
                            If halfHeight > ps_CPS(ktcRight) Then Exit For
                        Next
                        pkWR(pkNumber) = ktcRight
                    End If
                    ' The full width at half height in angle units, taken from the two stop points
                    ' and narrowed by one StepSize. Example: stops at 30.00 and 30.30 with
                    ' StepSize 0.02 give 0.28. The line sits outside the If, so it runs for every
                    ' candidate and recomputes slot pkNumber, which leaves a kept value unchanged.
                    ' Before the first peak is kept it writes slot 0.
                    pkHWDPublic(pkNumber) = ps_Angle(pkWR(pkNumber)) - ps_Angle(pkWL(pkNumber)) - StepSize
                Next

                ' mergedCount counts output rows. Each unmerged row adds one and each merged pair
                ' adds one.
                Dim mergedCount As Integer = 0
                ReDim mergedAngle(72)
                ReDim mergedSpacing(72)
                ReDim mergedCPS(72)
                ReDim mergedWidth(72)
                ' Each row is compared only with the row right after it. Three close spacings in a
                ' row therefore give two output rows: the first pair merges, and the third row is
                ' then the last row or is compared only with its own successor.
                For i As Integer = 1 To pkNumber
                    k = i
                    ' mergedCount goes up once per pass, whether or not the pass merges a pair,
                    ' because each pass writes exactly one output row.
                    mergedCount += 1
                    ' Two neighbours whose spacing values differ by less than 0.1 count as one
                    ' peak. The one with the higher CPS is kept. On equal CPS, k stays at i
                    ' and the first is kept. The last i has no partner.
                    If i < pkNumber AndAlso pkSpNewPublic(i) - pkSpNewPublic(i + 1) < 0.1 Then
                        If pkCpsPublic(i) > pkCpsPublic(i + 1) Then k = k
                        If pkCpsPublic(i + 1) > pkCpsPublic(i) Then k = k + 1
                        ' Changing the For counter is allowed in VB, and Next then adds 1 again,
                        ' so the loop resumes two rows on. The partner that was absorbed is never
                        ' compared with the row after it.
                        i += 1
                    End If
                    ' All four values come from the same row k, so a merged peak keeps its own
                    ' angle, spacing, count and width together.
                    mergedAngle(mergedCount) = pkAngleNew(k)
                    mergedSpacing(mergedCount) = pkSpNewPublic(k)
                    mergedCPS(mergedCount) = pkCpsPublic(k)
                    mergedWidth(mergedCount) = pkHWDPublic(k)

                Next


                ' Copies the merged rows back to the front of the public arrays. Slots above
                ' mergedCount keep older values. pnPublic below receives mergedCount, the count
                ' after merging.
                For vn2 As Integer = 1 To mergedCount
                    pkAngleNew(vn2) = mergedAngle(vn2)
                    pkSpNewPublic(vn2) = mergedSpacing(vn2)
                    pkCpsPublic(vn2) = mergedCPS(vn2)
                    pkHWDPublic(vn2) = mergedWidth(vn2)

                Next


                pnPublic = mergedCount
                ' xOffset 86 is 5 units left of the plot edge at 91, so each label's x lies 5
                ' units left of its peak's plotted x.
                Dim yOffset As Integer = 78
                Dim xOffset As Integer = 86
                Dim labelBrush As Brush = Brushes.Black
                Dim verticalFormat As New StringFormat
                Dim labelX, labelY As Integer
                verticalFormat.FormatFlags = StringFormatFlags.DirectionVertical
                ' One pass per merged peak fills that peak's label row and draws its spacing next
                ' to the curve.
                For pqLoop As Integer = 1 To mergedCount
                    ' Angle and spacing are rounded to 3 places and the width to 4. The count is
                    ' an Integer and is written as it stands. Each number becomes text on
                    ' assignment.
                    set_label_arry.LAda(pqLoop).Text = Math.Round(pkAngleNew(pqLoop), 3)
                    set_label_arry.LAds(pqLoop).Text = Math.Round(pkSpNewPublic(pqLoop), 3)
                    set_label_arry.LAdc(pqLoop).Text = pkCpsPublic(pqLoop)
                    set_label_arry.LAdi(pqLoop).Text = Math.Round(pkHWDPublic(pqLoop), 4)

                    ' labelX uses ScanRange and StartAngle, the automatic X scale, even when
                    ' CheckBox2's manual scale drew the curve. Example: ScanRange 100, StartAngle
                    ' 10 and a peak at 60 give 910 / 100 * 50 = 455, so labelX is 541.
                    labelX = xOffset + Math.Round((rectf2.Width / ScanRange) * (pkAngleNew(pqLoop) - StartAngle), 0)
                    ' 78 + 610 - h places the label point 28 above the curve point at 716 - h.
                    ' Example: with YmaxPublic 1000 and a CPS of 500, h is 305 and labelY is 383.
                    labelY = yOffset + rectf2.Height - (Math.Round((rectf2.Height / YmaxPublic) * pkCpsPublic(pqLoop), 0))
                    set_label_arry.LAdi(24 + (pqLoop)).Text = labelY
                    ' labelY drops below 80 only when the peak is within about 2 units of the
                    ' plot top, above 608 of 610. The label is then moved down to 120 and 10
                    ' to the right, so it starts inside the plot box under the top axis
                    ' labels, which span 89 to 105.
                    If labelY < 80 Then
                        labelY = 120 : labelX = labelX + 10
                    End If
                    ' labelPoint is the origin of the vertical text. labelX and labelY are whole
                    ' numbers because of the rounding above.
                    Dim labelPoint As New PointF(labelX, labelY)
                    ' Only the spacing, rounded to 3 places, is printed at each peak. The angle,
                    ' count and width go only to the label rows.
                    e.Graphics.DrawString(Math.Round(pkSpNewPublic(pqLoop), 3), peakLabelFont, labelBrush, labelPoint, verticalFormat)
                Next
                ' Rows above mergedCount, up to 72, are emptied so that rows left by an earlier,
                ' larger search do not remain. With 72 or more merged rows this loop does not run.
                For pqLoop1 As Integer = mergedCount + 1 To 72
                    set_label_arry.LAda(pqLoop1).Text = Nothing
                    set_label_arry.LAds(pqLoop1).Text = Nothing
                    set_label_arry.LAdc(pqLoop1).Text = Nothing
                    set_label_arry.LAdi(pqLoop1).Text = Nothing
                Next

            End If

            Dim rectf0 As New RectangleF(45, 40, 1002, 25)
            ' The title spans the frame width, 45 to 1047, and is centred. It uses the label's own
            ' Font. Mid from landscapeSkip + 1 drops that many leading characters: 0 prints the
            ' whole text, and a start past the end gives an empty string.
            e.Graphics.DrawString(Mid(Form1.lTitle_P1.Text, landscapeSkip + 1), Form1.lTitle_P1.Font, Brushes.Black, rectf0, FormatMiddle)

            ''''''''''''''Y Axis Left Font 8 '''''''''''''''''''''''''
            Dim rectf10 As New RectangleF(32, 705, 58, 16)
            ' The axis labels print whatever text set_label_arry holds. Without CheckBox2,
            ' that text is whatever was last written to those labels outside this method. Mid
            ' needs a start of at least 1, so landscapeSkip must not be negative here or at any
            ' other Mid call.
            e.Graphics.DrawString(Mid(set_label_arry.ylScale(1).Text, landscapeSkip + 1), font8, Brushes.Black, rectf10, FormatLeft)
            ' The left Y labels are 58 wide and end at 90, next to the plot edge. Label i + 1 sits
            ' in a 16-high box starting at 708 - 61i and is centred on the grid line at 716 - 61i.
            ' For i = 1 the box spans 647 to 663 around the line at 655.
            For i As Integer = 1 To 9
                Dim rectf14 As New RectangleF(32, 708 - (i * 61), 58, 16)
                e.Graphics.DrawString(Mid(set_label_arry.ylScale(i + 1).Text, landscapeSkip + 1), font8, Brushes.Black, rectf14, FormatLeft)
            Next
            ' The top box, 103 to 119, is centred 5 below the plot top at 106. The bottom box, 705
            ' to 721, is centred 3 above the bottom at 716. The end labels therefore sit slightly
            ' inside the plot edges, unlike the inner labels, which sit on their lines.
            Dim rectf12 As New RectangleF(32, 103, 58, 16)
            e.Graphics.DrawString(Mid(set_label_arry.ylScale(11).Text, landscapeSkip + 1), font8, Brushes.Black, rectf12, FormatLeft)
            ''''''''''''End Y Axis Left'''''''''''''
            ''''''''''''Y Axis Right''''''''''''''''
            Dim rectf11 As New RectangleF(1003, 705, 58, 16)
            ' These are left-aligned through FormatRight, starting just right of the plot
            ' edge at 1001.
            e.Graphics.DrawString(Mid(set_label_arry.yrScale(1).Text, landscapeSkip + 1), font8, Brushes.Black, rectf11, FormatRight)
            ' The right labels repeat the left ones at x 1003 to 1061 and read yrScale. The manual
            ' scale fills yrScale with the same texts as ylScale.
            For i As Integer = 1 To 9
                Dim rectf15 As New RectangleF(1003, 708 - (i * 61), 58, 16)
                e.Graphics.DrawString(Mid(set_label_arry.yrScale(i + 1).Text, landscapeSkip + 1), font8, Brushes.Black, rectf15, FormatRight)
            Next
            Dim rectf13 As New RectangleF(1003, 103, 58, 16)
            e.Graphics.DrawString(Mid(set_label_arry.yrScale(11).Text, landscapeSkip + 1), font8, Brushes.Black, rectf13, FormatRight)

            ''''''''''''''' Y Axis Right End'''''''''''''''''''''

            ''''''''''''''X Axis Top Font 8'''''''''''''''''''''''''
            For i As Integer = 0 To 10
                Dim rectf16 As New RectangleF(63 + (i * 91), 89, 58, 16)
                e.Graphics.DrawString(Mid(set_label_arry.xtScale(i + 1).Text, landscapeSkip + 1), font8, Brushes.Black, rectf16, FormatMiddle)
            Next
            ''''''''''''''X axis Top ends '''''''''''''''''''''''
            ''''''''''''''X Axis Bottom Font 8''''''''''''''''''''''
            For i As Integer = 0 To 10
                Dim rectf17 As New RectangleF(63 + (i * 91), 718, 58, 16)
                e.Graphics.DrawString(Mid(set_label_arry.xbScale(i + 1).Text, landscapeSkip + 1), font8, Brushes.Black, rectf17, FormatMiddle)
            Next
            ''''''''''''''X axis Bottom Ends '''''''''''''''''''''

            ''''''''''''''''''''''''' X-Y Axis Title'''''''''''''''''''
            Dim rectf20 As New RectangleF(45, 744, 1002, 20)
            ' The axis title does not pass through Mid, so landscapeSkip does not trim it. It uses
            ' the label's own font and is centred across the frame width.
            e.Graphics.DrawString(Form1.xyTitle_P1.Text, Form1.xyTitle_P1.Font, Brushes.Black, rectf20, FormatMiddle)
            ''''''''''''''''''''''''' X-Y Axis Title End'''''''''''''

            Dim rectf40 As New RectangleF(45, 763, 1002, 20)
            ' Under the right-to-left flag FormatLeft right-aligns, so the footer ends at the
            ' frame's right edge, 1047, in the 6-point font, starting at y 763 just below the
            ' frame.
            e.Graphics.DrawString("www.labvendor.example", font6, Brushes.Black, rectf40, FormatLeft)

        End If
        ' With "None" there is no data page, so the job ends after page one. On page one this
        ' exit comes after all drawing.
        If GraphDetails = "None" Then e.HasMorePages = False : Exit Sub
        ' The data page reads only Form1 controls and lambda_alpha1. It does not touch the peak
        ' arrays filled on page one.
        If PageNumber = 2 Then


            ' leftmargin is the left edge of the header grid. The grid has four columns of seven
            ' 20-high rows from y 58 to 198: labels 95 to 200, values 200 to 414, labels 418 to
            ' 523 and values 523 to 737.
            Const leftmargin As Integer = 95
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 20, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 40, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 60, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 80, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 100, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 120, 105, 20)

            ' The second label column, 418 to 523, uses the same seven rows. It is 4 units right
            ' of the first value column's edge at 414.
            e.Graphics.DrawRectangle(Pens.Black, 418, 58, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 20, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 40, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 60, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 80, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 100, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 120, 105, 20)


            ' The value boxes beside the first label column are 214 wide, from 200 to 414, twice
            ' the label width plus 4.
            e.Graphics.DrawRectangle(Pens.Black, 200, 58, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 20, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 40, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 60, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 80, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 100, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 120, 214, 20)

            ' The value boxes beside the second label column run from 523 to 737. Their right edge
            ' lines up with the right edge of the tables below.
            e.Graphics.DrawRectangle(Pens.Black, 523, 58, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 20, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 40, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 60, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 80, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 100, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 120, 214, 20)

            ' firsttable is the top of the three peak tables. The header strip runs from 202 to
            ' 222 and the body from 222 to 542. The 24 data rows start at 225, 13 apart, and the
            ' last one, at 524 to 539, fits inside the body.
            Const firsttable As Integer = 202
            ''''''''''''''''''''''''' The three Tables''''''''''''''''''
            e.Graphics.DrawRectangle(Pens.Black, 95, firsttable, 212, 20)
            ' The tables start at 95, 310 and 525, each 212 wide with 3-unit gaps, so the third
            ' ends at 737.
            e.Graphics.DrawRectangle(Pens.Black, 310, firsttable, 212, 20)
            e.Graphics.DrawRectangle(Pens.Black, 525, firsttable, 212, 20)
            e.Graphics.DrawRectangle(Pens.Black, 95, firsttable + 20, 212, 320)
            e.Graphics.DrawRectangle(Pens.Black, 310, firsttable + 20, 212, 320)
            e.Graphics.DrawRectangle(Pens.Black, 525, firsttable + 20, 212, 320)
            '''''''''''''''''''''''''''''' End the three Tables ''''''''''''''

            Dim rectfz As New RectangleF(95, 543, 642, 20)
            ' The page-two footer sits just under the tables. FormatLeft right-aligns it, so it
            ' ends at 737 with the tables' right edge.
            e.Graphics.DrawString("www.labvendor.example", font6, Brushes.Black, rectfz, FormatLeft)


            'Column 1

            Dim rectf8 As New RectangleF(98, 60, 105, 20)
            ' Header text is placed 3 units inside each label box and 2 below its top, and
            ' FormatRight left-aligns it. Column 1 prints the Text of seven Form1 controls, one
            ' for each 20-unit row starting at y 60.
            e.Graphics.DrawString(Mid(Form1.lSample.Text, landscapeSkip + 1), font9, Brushes.Black, rectf8, FormatRight)
            Dim rectfa As New RectangleF(98, 80, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lDateTime.Text, landscapeSkip + 1), font9, Brushes.Black, rectfa, FormatRight)
            Dim rectfd As New RectangleF(98, 100, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lFileName.Text, landscapeSkip + 1), font9, Brushes.Black, rectfd, FormatRight)
            Dim rectfe As New RectangleF(98, 120, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lStartAngle.Text, landscapeSkip + 1), font9, Brushes.Black, rectfe, FormatRight)
            Dim rectff As New RectangleF(98, 140, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lStopAngle.Text, landscapeSkip + 1), font9, Brushes.Black, rectff, FormatRight)
            Dim rectfg As New RectangleF(98, 160, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lStepSize.Text, landscapeSkip + 1), font9, Brushes.Black, rectfg, FormatRight)
            Dim rectfh As New RectangleF(98, 180, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lStepTime.Text, landscapeSkip + 1), font9, Brushes.Black, rectfh, FormatRight)

            'Column 2
            Dim rectfi As New RectangleF(421, 60, 105, 20)
            ' Column 2 fills the second label column at x 421, 3 units inside its box edge at 418,
            ' using the same row steps of 20.
            e.Graphics.DrawString(Mid(Form1.lSource.Text, landscapeSkip + 1), font9, Brushes.Black, rectfi, FormatRight)
            Dim rectfz1 As New RectangleF(421, 80, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lHVmA.Text, landscapeSkip + 1), font9, Brushes.Black, rectfz1, FormatRight)
            Dim rectfm As New RectangleF(421, 100, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lScanRange.Text, landscapeSkip + 1), font9, Brushes.Black, rectfm, FormatRight)
            Dim rectfn As New RectangleF(421, 120, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lTotalSteps.Text, landscapeSkip + 1), font9, Brushes.Black, rectfn, FormatRight)
            Dim rectfo As New RectangleF(421, 140, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lOperator.Text, landscapeSkip + 1), font9, Brushes.Black, rectfo, FormatRight)
            Dim rectfp As New RectangleF(421, 160, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lInCharge.Text, landscapeSkip + 1), font9, Brushes.Black, rectfp, FormatRight)
            Dim rectfq As New RectangleF(421, 180, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lRemarks.Text, landscapeSkip + 1), font9, Brushes.Black, rectfq, FormatRight)

            'column 3
            Dim rectfj As New RectangleF(210, 60, 214, 20)
            ' Column 3 holds the values beside column 1. Its boxes start at 200, but the text
            ' starts at 210, 10 units inside, in a rectangle the full 214 wide.
            e.Graphics.DrawString(Mid(Form1.tSample.Text, landscapeSkip + 1), font9, Brushes.Black, rectfj, FormatRight)
            Dim rectfz2 As New RectangleF(210, 80, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tDateTime.Text, landscapeSkip + 1), font9, Brushes.Black, rectfz2, FormatRight)
            Dim rectfr As New RectangleF(210, 100, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tFileName.Text, landscapeSkip + 1), font9, Brushes.Black, rectfr, FormatRight)
            Dim rectft As New RectangleF(210, 120, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tStartAngle.Text, landscapeSkip + 1), font9, Brushes.Black, rectft, FormatRight)
            Dim rectfu As New RectangleF(210, 140, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tStopAngle.Text, landscapeSkip + 1), font9, Brushes.Black, rectfu, FormatRight)
            Dim rectfv As New RectangleF(210, 160, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tStepSize.Text, landscapeSkip + 1), font9, Brushes.Black, rectfv, FormatRight)
            Dim rectfw As New RectangleF(210, 180, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tStepTime.Text, landscapeSkip + 1), font9, Brushes.Black, rectfw, FormatRight)

            'column 4
            Dim rectfk As New RectangleF(533, 60, 214, 20)
            ' Column 4's first row prints the module string lambda_alpha1 rather than a control's
            ' text. The other six rows read Form1 controls at x 533, 10 units inside their boxes.
            e.Graphics.DrawString(Mid(lambda_alpha1, landscapeSkip + 1), font9, Brushes.Black, rectfk, FormatRight)
            Dim rectfz21 As New RectangleF(533, 80, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tHVmA.Text, landscapeSkip + 1), font9, Brushes.Black, rectfz21, FormatRight)
            Dim rectfq1 As New RectangleF(533, 100, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tScanRange.Text, landscapeSkip + 1), font9, Brushes.Black, rectfq1, FormatRight)
            Dim rectfx As New RectangleF(533, 120, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tTotalSteps.Text, landscapeSkip + 1), font9, Brushes.Black, rectfx, FormatRight)
            Dim rectfy As New RectangleF(533, 140, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tOperator.Text, landscapeSkip + 1), font9, Brushes.Black, rectfy, FormatRight)
            Dim rectfl As New RectangleF(533, 160, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tInCharge.Text, landscapeSkip + 1), font9, Brushes.Black, rectfl, FormatRight)
            Dim rectfm1 As New RectangleF(533, 180, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tRemarks.Text, landscapeSkip + 1), font9, Brushes.Black, rectfm1, FormatRight)

            'first table
            Dim rectfz3 As New RectangleF(100, 204, 212, 20)
            ' FormatRight left-aligns the header. The spaces in the text line the words up
            ' over the four 45-wide data columns.
            e.Graphics.DrawString(Mid(" Angle    Spacing    CPS      FWHM", landscapeSkip + 1), font9, Brushes.Black, rectfz3, FormatRight)
            ' The same header line is repeated over the second and third tables, at 315 and 530.
            ' Each is 5 units inside its table's left edge and 2 below the strip top.
            Dim rectfz31 As New RectangleF(315, 204, 212, 20)
            e.Graphics.DrawString(Mid(" Angle    Spacing    CPS      FWHM", landscapeSkip + 1), font9, Brushes.Black, rectfz31, FormatRight)
            Dim rectfz32 As New RectangleF(530, 204, 212, 20)
            e.Graphics.DrawString(Mid(" Angle    Spacing    CPS      FWHM", landscapeSkip + 1), font9, Brushes.Black, rectfz32, FormatRight)


            'da
            Dim rectfDa1 As New RectangleF(100, 225, 45, 15)
            ' Row n of each column sits at y 225 + 13(n - 1) in a 45-by-15 box, so neighbouring
            ' boxes overlap by 2. Table 1's da, ds, dc and di columns start at x 100, 154, 208 and
            ' 261. Each box prints the Form1 control with the matching name and number, and an
            ' empty control prints nothing.
            e.Graphics.DrawString(Mid(Form1.da1.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa1, FormatRight)
            Dim rectfDa2 As New RectangleF(100, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da2.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa2, FormatRight)
            Dim rectfDa3 As New RectangleF(100, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da3.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa3, FormatRight)
            Dim rectfDa4 As New RectangleF(100, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da4.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa4, FormatRight)
            Dim rectfDa5 As New RectangleF(100, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da5.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa5, FormatRight)
            Dim rectfDa6 As New RectangleF(100, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da6.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa6, FormatRight)
            Dim rectfDa7 As New RectangleF(100, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da7.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa7, FormatRight)
            Dim rectfDa8 As New RectangleF(100, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da8.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa8, FormatRight)
            Dim rectfDa9 As New RectangleF(100, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da9.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa9, FormatRight)
            Dim rectfDa10 As New RectangleF(100, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da10.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa10, FormatRight)
            Dim rectfDa11 As New RectangleF(100, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da11.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa11, FormatRight)
            Dim rectfDa12 As New RectangleF(100, 225 + 13 * 11, 45, 15)
            ' Row 12 lands at 225 + 13 * 11 = 368, about the middle of the table body from 222 to
            ' 542.
            e.Graphics.DrawString(Mid(Form1.da12.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa12, FormatRight)
            Dim rectfDa13 As New RectangleF(100, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da13.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa13, FormatRight)
            Dim rectfDa14 As New RectangleF(100, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da14.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa14, FormatRight)
            Dim rectfDa15 As New RectangleF(100, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da15.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa15, FormatRight)
            Dim rectfDa16 As New RectangleF(100, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da16.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa16, FormatRight)
            Dim rectfDa17 As New RectangleF(100, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da17.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa17, FormatRight)
            Dim rectfDa18 As New RectangleF(100, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da18.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa18, FormatRight)
            Dim rectfDa19 As New RectangleF(100, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da19.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa19, FormatRight)
            Dim rectfDa20 As New RectangleF(100, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da20.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa20, FormatRight)
            Dim rectfDa21 As New RectangleF(100, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da21.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa21, FormatRight)
            Dim rectfDa22 As New RectangleF(100, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da22.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa22, FormatRight)
            Dim rectfDa23 As New RectangleF(100, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da23.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa23, FormatRight)
            Dim rectfDa24 As New RectangleF(100, 225 + 13 * 23, 45, 15)
            ' Row 24 is the last row of table 1, at 225 + 13 * 23 = 524. Its box ends at 539, 3
            ' above the body's bottom at 542.
            e.Graphics.DrawString(Mid(Form1.da24.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa24, FormatRight)

            'ds
            Dim rectfDs1 As New RectangleF(154, 225, 45, 15)
            ' The ds column of table 1 starts at x 154, 54 right of da, and uses the same 24 row
            ' positions.
            e.Graphics.DrawString(Mid(Form1.ds1.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs1, FormatRight)
            Dim rectfDs2 As New RectangleF(154, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds2.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs2, FormatRight)
            Dim rectfDs3 As New RectangleF(154, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds3.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs3, FormatRight)
            Dim rectfDs4 As New RectangleF(154, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds4.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs4, FormatRight)
            Dim rectfDs5 As New RectangleF(154, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds5.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs5, FormatRight)
            Dim rectfDs6 As New RectangleF(154, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds6.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs6, FormatRight)
            Dim rectfDs7 As New RectangleF(154, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds7.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs7, FormatRight)
            Dim rectfDs8 As New RectangleF(154, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds8.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs8, FormatRight)
            Dim rectfDs9 As New RectangleF(154, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds9.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs9, FormatRight)
            Dim rectfDs10 As New RectangleF(154, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds10.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs10, FormatRight)
            Dim rectfDs11 As New RectangleF(154, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds11.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs11, FormatRight)
            Dim rectfDs12 As New RectangleF(154, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds12.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs12, FormatRight)
            Dim rectfDs13 As New RectangleF(154, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds13.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs13, FormatRight)
            Dim rectfDs14 As New RectangleF(154, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds14.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs14, FormatRight)
            Dim rectfDs15 As New RectangleF(154, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds15.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs15, FormatRight)
            Dim rectfDs16 As New RectangleF(154, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds16.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs16, FormatRight)
            Dim rectfDs17 As New RectangleF(154, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds17.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs17, FormatRight)
            Dim rectfDs18 As New RectangleF(154, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds18.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs18, FormatRight)
            Dim rectfDs19 As New RectangleF(154, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds19.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs19, FormatRight)
            Dim rectfDs20 As New RectangleF(154, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds20.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs20, FormatRight)
            Dim rectfDs21 As New RectangleF(154, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds21.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs21, FormatRight)
            Dim rectfDs22 As New RectangleF(154, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds22.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs22, FormatRight)
            Dim rectfDs23 As New RectangleF(154, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds23.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs23, FormatRight)
            Dim rectfDs24 As New RectangleF(154, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds24.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs24, FormatRight)

            'dc
            Dim rectfDc1 As New RectangleF(208, 225, 45, 15)
            ' The dc column of table 1 starts at x 208, 54 right of ds.
            e.Graphics.DrawString(Mid(Form1.dc1.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc1, FormatRight)
            Dim rectfDc2 As New RectangleF(208, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc2.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc2, FormatRight)
            Dim rectfDc3 As New RectangleF(208, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc3.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc3, FormatRight)
            Dim rectfDc4 As New RectangleF(208, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc4.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc4, FormatRight)
            Dim rectfDc5 As New RectangleF(208, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc5.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc5, FormatRight)
            Dim rectfDc6 As New RectangleF(208, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc6.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc6, FormatRight)
            Dim rectfDc7 As New RectangleF(208, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc7.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc7, FormatRight)
            Dim rectfDc8 As New RectangleF(208, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc8.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc8, FormatRight)
            Dim rectfDc9 As New RectangleF(208, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc9.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc9, FormatRight)
            Dim rectfDc10 As New RectangleF(208, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc10.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc10, FormatRight)
            Dim rectfDc11 As New RectangleF(208, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc11.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc11, FormatRight)
            Dim rectfDc12 As New RectangleF(208, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc12.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc12, FormatRight)
            Dim rectfDc13 As New RectangleF(208, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc13.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc13, FormatRight)
            Dim rectfDc14 As New RectangleF(208, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc14.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc14, FormatRight)
            Dim rectfDc15 As New RectangleF(208, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc15.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc15, FormatRight)
            Dim rectfDc16 As New RectangleF(208, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc16.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc16, FormatRight)
            Dim rectfDc17 As New RectangleF(208, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc17.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc17, FormatRight)
            Dim rectfDc18 As New RectangleF(208, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc18.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc18, FormatRight)
            Dim rectfDc19 As New RectangleF(208, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc19.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc19, FormatRight)
            Dim rectfDc20 As New RectangleF(208, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc20.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc20, FormatRight)
            Dim rectfDc21 As New RectangleF(208, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc21.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc21, FormatRight)
            Dim rectfDc22 As New RectangleF(208, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc22.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc22, FormatRight)
            Dim rectfDc23 As New RectangleF(208, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc23.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc23, FormatRight)
            Dim rectfDc24 As New RectangleF(208, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc24.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc24, FormatRight)

            'di
            Dim rectfDi1 As New RectangleF(261, 225, 45, 15)
            ' The di column of table 1 starts at x 261, 53 right of dc. Its box ends at 306, one
            ' unit inside the table's right edge at 307.
            e.Graphics.DrawString(Mid(Form1.di1.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi1, FormatRight)
            Dim rectfDi2 As New RectangleF(261, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di2.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi2, FormatRight)
            Dim rectfDi3 As New RectangleF(261, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di3.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi3, FormatRight)
            Dim rectfDi4 As New RectangleF(261, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di4.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi4, FormatRight)
            Dim rectfDi5 As New RectangleF(261, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di5.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi5, FormatRight)
            Dim rectfDi6 As New RectangleF(261, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di6.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi6, FormatRight)
            Dim rectfDi7 As New RectangleF(261, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di7.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi7, FormatRight)
            Dim rectfDi8 As New RectangleF(261, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di8.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi8, FormatRight)
            Dim rectfDi9 As New RectangleF(261, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di9.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi9, FormatRight)
            Dim rectfDi10 As New RectangleF(261, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di10.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi10, FormatRight)
            Dim rectfDi11 As New RectangleF(261, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di11.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi11, FormatRight)
            Dim rectfDi12 As New RectangleF(261, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di12.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi12, FormatRight)
            Dim rectfDi13 As New RectangleF(261, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di13.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi13, FormatRight)
            Dim rectfDi14 As New RectangleF(261, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di14.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi14, FormatRight)
            Dim rectfDi15 As New RectangleF(261, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di15.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi15, FormatRight)
            Dim rectfDi16 As New RectangleF(261, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di16.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi16, FormatRight)
            Dim rectfDi17 As New RectangleF(261, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di17.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi17, FormatRight)
            Dim rectfDi18 As New RectangleF(261, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di18.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi18, FormatRight)
            Dim rectfDi19 As New RectangleF(261, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di19.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi19, FormatRight)
            Dim rectfDi20 As New RectangleF(261, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di20.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi20, FormatRight)
            Dim rectfDi21 As New RectangleF(261, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di21.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi21, FormatRight)
            Dim rectfDi22 As New RectangleF(261, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di22.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi22, FormatRight)
            Dim rectfDi23 As New RectangleF(261, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di23.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi23, FormatRight)
            Dim rectfDi24 As New RectangleF(261, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di24.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi24, FormatRight)

            '2 table
            'da
            Dim rectfDa25 As New RectangleF(290, 225, 45, 15)
            ' Table 2 prints rows 25 to 48 at the same 24 heights as table 1, so da25 shares its
            ' line with da1. Its da column starts at x 290.
            e.Graphics.DrawString(Mid(Form1.da25.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa25, FormatRight)
            Dim rectfDa26 As New RectangleF(290, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da26.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa26, FormatRight)
            Dim rectfDa27 As New RectangleF(290, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da27.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa27, FormatRight)
            Dim rectfDa28 As New RectangleF(290, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da28.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa28, FormatRight)
            Dim rectfDa29 As New RectangleF(290, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da29.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa29, FormatRight)
            Dim rectfDa30 As New RectangleF(290, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da30.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa30, FormatRight)
            Dim rectfDa31 As New RectangleF(290, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da31.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa31, FormatRight)
            Dim rectfDa32 As New RectangleF(290, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da32.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa32, FormatRight)
            Dim rectfDa33 As New RectangleF(290, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da33.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa33, FormatRight)
            Dim rectfDa34 As New RectangleF(290, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da34.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa34, FormatRight)
            Dim rectfDa35 As New RectangleF(290, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da35.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa35, FormatRight)
            Dim rectfDa36 As New RectangleF(290, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da36.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa36, FormatRight)
            Dim rectfDa37 As New RectangleF(290, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da37.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa37, FormatRight)
            Dim rectfDa38 As New RectangleF(290, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da38.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa38, FormatRight)
            Dim rectfDa39 As New RectangleF(290, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da39.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa39, FormatRight)
            Dim rectfDa40 As New RectangleF(290, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da40.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa40, FormatRight)
            Dim rectfDa41 As New RectangleF(290, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da41.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa41, FormatRight)
            Dim rectfDa42 As New RectangleF(290, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da42.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa42, FormatRight)
            Dim rectfDa43 As New RectangleF(290, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da43.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa43, FormatRight)
            Dim rectfDa44 As New RectangleF(290, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da44.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa44, FormatRight)
            Dim rectfDa45 As New RectangleF(290, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da45.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa45, FormatRight)
            Dim rectfDa46 As New RectangleF(290, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da46.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa46, FormatRight)
            Dim rectfDa47 As New RectangleF(290, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da47.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa47, FormatRight)
            Dim rectfDa48 As New RectangleF(290, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da48.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa48, FormatRight)

            'ds
            Dim rectfDs25 As New RectangleF(375, 225, 45, 15)
            ' The ds column for rows 25 to 48 starts at x 375.
            e.Graphics.DrawString(Mid(Form1.ds25.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs25, FormatRight)
            Dim rectfDs26 As New RectangleF(375, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds26.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs26, FormatRight)
            Dim rectfDs27 As New RectangleF(375, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds27.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs27, FormatRight)
            Dim rectfDs28 As New RectangleF(375, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds28.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs28, FormatRight)
            Dim rectfDs29 As New RectangleF(375, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds29.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs29, FormatRight)
            Dim rectfDs30 As New RectangleF(375, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds30.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs30, FormatRight)
            Dim rectfDs31 As New RectangleF(375, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds31.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs31, FormatRight)
            Dim rectfDs32 As New RectangleF(375, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds32.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs32, FormatRight)
            Dim rectfDs33 As New RectangleF(375, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds33.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs33, FormatRight)
            Dim rectfDs34 As New RectangleF(375, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds34.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs34, FormatRight)
            Dim rectfDs35 As New RectangleF(375, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds35.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs35, FormatRight)
            Dim rectfDs36 As New RectangleF(375, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds36.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs36, FormatRight)
            Dim rectfDs37 As New RectangleF(375, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds37.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs37, FormatRight)
            Dim rectfDs38 As New RectangleF(375, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds38.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs38, FormatRight)
            Dim rectfDs39 As New RectangleF(375, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds39.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs39, FormatRight)
            Dim rectfDs40 As New RectangleF(375, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds40.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs40, FormatRight)
            Dim rectfDs41 As New RectangleF(375, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds41.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs41, FormatRight)
            Dim rectfDs42 As New RectangleF(375, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds42.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs42, FormatRight)
            Dim rectfDs43 As New RectangleF(375, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds43.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs43, FormatRight)
            Dim rectfDs44 As New RectangleF(375, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds44.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs44, FormatRight)
            Dim rectfDs45 As New RectangleF(375, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds45.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs45, FormatRight)
            Dim rectfDs46 As New RectangleF(375, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds46.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs46, FormatRight)
            Dim rectfDs47 As New RectangleF(375, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds47.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs47, FormatRight)
            Dim rectfDs48 As New RectangleF(375, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds48.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs48, FormatRight)

            'dc
            Dim rectfDc25 As New RectangleF(437, 225, 45, 15)
            ' The dc column for rows 25 to 48 starts at x 437.
            e.Graphics.DrawString(Mid(Form1.dc25.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc25, FormatRight)
            Dim rectfDc26 As New RectangleF(437, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc26.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc26, FormatRight)
            Dim rectfDc27 As New RectangleF(437, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc27.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc27, FormatRight)
            Dim rectfDc28 As New RectangleF(437, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc28.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc28, FormatRight)
            Dim rectfDc29 As New RectangleF(437, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc29.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc29, FormatRight)
            Dim rectfDc30 As New RectangleF(437, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc30.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc30, FormatRight)
            Dim rectfDc31 As New RectangleF(437, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc31.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc31, FormatRight)
            Dim rectfDc32 As New RectangleF(437, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc32.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc32, FormatRight)
            Dim rectfDc33 As New RectangleF(437, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc33.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc33, FormatRight)
            Dim rectfDc34 As New RectangleF(437, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc34.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc34, FormatRight)
            Dim rectfDc35 As New RectangleF(437, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc35.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc35, FormatRight)
            Dim rectfDc36 As New RectangleF(437, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc36.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc36, FormatRight)
            Dim rectfDc37 As New RectangleF(437, 225 + 13 * 12, 45, 15)
            ' VB names are not case-sensitive, so Dc37 refers to the same member that dc37 would,
            ' however that member is declared.
            e.Graphics.DrawString(Mid(Form1.Dc37.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc37, FormatRight)
            Dim rectfDc38 As New RectangleF(437, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc38.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc38, FormatRight)
            Dim rectfDc39 As New RectangleF(437, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc39.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc39, FormatRight)
            Dim rectfDc40 As New RectangleF(437, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc40.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc40, FormatRight)
            Dim rectfDc41 As New RectangleF(437, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc41.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc41, FormatRight)
            Dim rectfDc42 As New RectangleF(437, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc42.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc42, FormatRight)
            Dim rectfDc43 As New RectangleF(437, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc43.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc43, FormatRight)
            Dim rectfDc44 As New RectangleF(437, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc44.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc44, FormatRight)
            Dim rectfDc45 As New RectangleF(437, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc45.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc45, FormatRight)
            Dim rectfDc46 As New RectangleF(437, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc46.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc46, FormatRight)
            Dim rectfDc47 As New RectangleF(437, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc47.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc47, FormatRight)
            Dim rectfDc48 As New RectangleF(437, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc48.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc48, FormatRight)

            'di
            Dim rectfDi25 As New RectangleF(491, 225, 45, 15)
            ' The di column for rows 25 to 48 starts at x 491.
            e.Graphics.DrawString(Mid(Form1.di25.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi25, FormatRight)
            Dim rectfDi26 As New RectangleF(491, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di26.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi26, FormatRight)
            Dim rectfDi27 As New RectangleF(491, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di27.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi27, FormatRight)
            Dim rectfDi28 As New RectangleF(491, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di28.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi28, FormatRight)
            Dim rectfDi29 As New RectangleF(491, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di29.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi29, FormatRight)
            Dim rectfDi30 As New RectangleF(491, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di30.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi30, FormatRight)
            Dim rectfDi31 As New RectangleF(491, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di31.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi31, FormatRight)
            Dim rectfDi32 As New RectangleF(491, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di32.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi32, FormatRight)
            Dim rectfDi33 As New RectangleF(491, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di33.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi33, FormatRight)
            Dim rectfDi34 As New RectangleF(491, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di34.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi34, FormatRight)
            Dim rectfDi35 As New RectangleF(491, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di35.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi35, FormatRight)
            Dim rectfDi36 As New RectangleF(491, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di36.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi36, FormatRight)
            Dim rectfDi37 As New RectangleF(491, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di37.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi37, FormatRight)
            Dim rectfDi38 As New RectangleF(491, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di38.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi38, FormatRight)
            Dim rectfDi39 As New RectangleF(491, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di39.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi39, FormatRight)
            Dim rectfDi40 As New RectangleF(491, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di40.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi40, FormatRight)
            Dim rectfDi41 As New RectangleF(491, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di41.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi41, FormatRight)
            Dim rectfDi42 As New RectangleF(491, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di42.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi42, FormatRight)
            Dim rectfDi43 As New RectangleF(491, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di43.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi43, FormatRight)
            Dim rectfDi44 As New RectangleF(491, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di44.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi44, FormatRight)
            Dim rectfDi45 As New RectangleF(491, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di45.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi45, FormatRight)
            Dim rectfDi46 As New RectangleF(491, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di46.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi46, FormatRight)
            Dim rectfDi47 As New RectangleF(491, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di47.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi47, FormatRight)
            Dim rectfDi48 As New RectangleF(491, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di48.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi48, FormatRight)

            '3 table
            'da
            Dim rectfDa49 As New RectangleF(530, 225, 45, 15)
            ' Table 3 prints rows 49 to 72 at the same heights, with da49 on the first line. Row
            ' 72 is the last row the peak search can fill, because of the limit of 72 above.
            e.Graphics.DrawString(Mid(Form1.da49.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa49, FormatRight)
            Dim rectfDa50 As New RectangleF(530, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da50.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa50, FormatRight)
            Dim rectfDa51 As New RectangleF(530, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da51.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa51, FormatRight)
            Dim rectfDa52 As New RectangleF(530, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da52.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa52, FormatRight)
            Dim rectfDa53 As New RectangleF(530, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da53.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa53, FormatRight)
            Dim rectfDa54 As New RectangleF(530, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da54.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa54, FormatRight)
            Dim rectfDa55 As New RectangleF(530, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da55.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa55, FormatRight)
            Dim rectfDa56 As New RectangleF(530, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da56.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa56, FormatRight)
            Dim rectfDa57 As New RectangleF(530, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da57.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa57, FormatRight)
            Dim rectfDa58 As New RectangleF(530, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da58.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa58, FormatRight)
            Dim rectfDa59 As New RectangleF(530, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da59.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa59, FormatRight)
            Dim rectfDa60 As New RectangleF(530, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da60.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa60, FormatRight)
            Dim rectfDa61 As New RectangleF(530, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da61.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa61, FormatRight)
            Dim rectfDa62 As New RectangleF(530, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da62.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa62, FormatRight)
            Dim rectfDa63 As New RectangleF(530, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da63.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa63, FormatRight)
            Dim rectfDa64 As New RectangleF(530, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da64.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa64, FormatRight)
            Dim rectfDa65 As New RectangleF(530, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da65.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa65, FormatRight)
            Dim rectfDa66 As New RectangleF(530, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da66.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa66, FormatRight)
            Dim rectfDa67 As New RectangleF(530, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da67.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa67, FormatRight)
            Dim rectfDa68 As New RectangleF(530, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da68.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa68, FormatRight)
            Dim rectfDa69 As New RectangleF(530, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da69.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa69, FormatRight)
            Dim rectfDa70 As New RectangleF(530, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da70.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa70, FormatRight)
            Dim rectfDa71 As New RectangleF(530, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da71.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa71, FormatRight)
            Dim rectfDa72 As New RectangleF(530, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da72.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDa72, FormatRight)

            'ds
            Dim rectfDs49 As New RectangleF(590, 225, 45, 15)
            ' The ds column for rows 49 to 72 starts at x 590, 60 right of da.
            e.Graphics.DrawString(Mid(Form1.ds49.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs49, FormatRight)
            Dim rectfDs50 As New RectangleF(590, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds50.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs50, FormatRight)
            Dim rectfDs51 As New RectangleF(590, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds51.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs51, FormatRight)
            Dim rectfDs52 As New RectangleF(590, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds52.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs52, FormatRight)
            Dim rectfDs53 As New RectangleF(590, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds53.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs53, FormatRight)
            Dim rectfDs54 As New RectangleF(590, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds54.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs54, FormatRight)
            Dim rectfDs55 As New RectangleF(590, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds55.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs55, FormatRight)
            Dim rectfDs56 As New RectangleF(590, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds56.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs56, FormatRight)
            Dim rectfDs57 As New RectangleF(590, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds57.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs57, FormatRight)
            Dim rectfDs58 As New RectangleF(590, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds58.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs58, FormatRight)
            Dim rectfDs59 As New RectangleF(590, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds59.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs59, FormatRight)
            Dim rectfDs60 As New RectangleF(590, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds60.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs60, FormatRight)
            Dim rectfDs61 As New RectangleF(590, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds61.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs61, FormatRight)
            Dim rectfDs62 As New RectangleF(590, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds62.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs62, FormatRight)
            Dim rectfDs63 As New RectangleF(590, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds63.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs63, FormatRight)
            Dim rectfDs64 As New RectangleF(590, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds64.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs64, FormatRight)
            Dim rectfDs65 As New RectangleF(590, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds65.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs65, FormatRight)
            Dim rectfDs66 As New RectangleF(590, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds66.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs66, FormatRight)
            Dim rectfDs67 As New RectangleF(590, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds67.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs67, FormatRight)
            Dim rectfDs68 As New RectangleF(590, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds68.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs68, FormatRight)
            Dim rectfDs69 As New RectangleF(590, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds69.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs69, FormatRight)
            Dim rectfDs70 As New RectangleF(590, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds70.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs70, FormatRight)
            Dim rectfDs71 As New RectangleF(590, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds71.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs71, FormatRight)
            Dim rectfDs72 As New RectangleF(590, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds72.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDs72, FormatRight)

            'dc
            Dim rectfDc49 As New RectangleF(652, 225, 45, 15)
            ' The dc column for rows 49 to 72 starts at x 652, 62 right of ds.
            e.Graphics.DrawString(Mid(Form1.dc49.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc49, FormatRight)
            Dim rectfDc50 As New RectangleF(652, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc50.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc50, FormatRight)
            Dim rectfDc51 As New RectangleF(652, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc51.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc51, FormatRight)
            Dim rectfDc52 As New RectangleF(652, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc52.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc52, FormatRight)
            Dim rectfDc53 As New RectangleF(652, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc53.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc53, FormatRight)
            Dim rectfDc54 As New RectangleF(652, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc54.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc54, FormatRight)
            Dim rectfDc55 As New RectangleF(652, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc55.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc55, FormatRight)
            Dim rectfDc56 As New RectangleF(652, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc56.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc56, FormatRight)
            Dim rectfDc57 As New RectangleF(652, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc57.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc57, FormatRight)
            Dim rectfDc58 As New RectangleF(652, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc58.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc58, FormatRight)
            Dim rectfDc59 As New RectangleF(652, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc59.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc59, FormatRight)
            Dim rectfDc60 As New RectangleF(652, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc60.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc60, FormatRight)
            Dim rectfDc61 As New RectangleF(652, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc61.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc61, FormatRight)
            Dim rectfDc62 As New RectangleF(652, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc62.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc62, FormatRight)
            Dim rectfDc63 As New RectangleF(652, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc63.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc63, FormatRight)
            Dim rectfDc64 As New RectangleF(652, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc64.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc64, FormatRight)
            Dim rectfDc65 As New RectangleF(652, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc65.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc65, FormatRight)
            Dim rectfDc66 As New RectangleF(652, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc66.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc66, FormatRight)
            Dim rectfDc67 As New RectangleF(652, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc67.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc67, FormatRight)
            Dim rectfDc68 As New RectangleF(652, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc68.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc68, FormatRight)
            Dim rectfDc69 As New RectangleF(652, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc69.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc69, FormatRight)
            Dim rectfDc70 As New RectangleF(652, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc70.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc70, FormatRight)
            Dim rectfDc71 As New RectangleF(652, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc71.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc71, FormatRight)
            Dim rectfDc72 As New RectangleF(652, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc72.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDc72, FormatRight)


            '4 table
            'di
            Dim rectfDi49 As New RectangleF(706, 225, 45, 15)
            ' The di column for rows 49 to 72 starts at x 706, 54 right of dc.
            e.Graphics.DrawString(Mid(Form1.di49.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi49, FormatRight)
            Dim rectfDi50 As New RectangleF(706, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di50.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi50, FormatRight)
            Dim rectfDi51 As New RectangleF(706, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di51.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi51, FormatRight)
            Dim rectfDi52 As New RectangleF(706, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di52.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi52, FormatRight)
            Dim rectfDi53 As New RectangleF(706, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di53.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi53, FormatRight)
            Dim rectfDi54 As New RectangleF(706, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di54.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi54, FormatRight)
            Dim rectfDi55 As New RectangleF(706, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di55.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi55, FormatRight)
            Dim rectfDi56 As New RectangleF(706, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di56.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi56, FormatRight)
            Dim rectfDi57 As New RectangleF(706, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di57.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi57, FormatRight)
            Dim rectfDi58 As New RectangleF(706, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di58.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi58, FormatRight)
            Dim rectfDi59 As New RectangleF(706, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di59.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi59, FormatRight)
            Dim rectfDi60 As New RectangleF(706, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di60.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi60, FormatRight)
            Dim rectfDi61 As New RectangleF(706, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di61.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi61, FormatRight)
            Dim rectfDi62 As New RectangleF(706, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di62.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi62, FormatRight)
            Dim rectfDi63 As New RectangleF(706, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di63.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi63, FormatRight)
            Dim rectfDi64 As New RectangleF(706, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di64.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi64, FormatRight)
            Dim rectfDi65 As New RectangleF(706, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di65.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi65, FormatRight)
            Dim rectfDi66 As New RectangleF(706, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di66.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi66, FormatRight)
            Dim rectfDi67 As New RectangleF(706, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di67.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi67, FormatRight)
            Dim rectfDi68 As New RectangleF(706, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di68.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi68, FormatRight)
            Dim rectfDi69 As New RectangleF(706, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di69.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi69, FormatRight)
            Dim rectfDi70 As New RectangleF(706, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di70.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi70, FormatRight)
            Dim rectfDi71 As New RectangleF(706, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di71.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi71, FormatRight)
            Dim rectfDi72 As New RectangleF(706, 225 + 13 * 23, 45, 15)
            ' This is the last text on the data page. HasMorePages was set to False at the top of
            ' this call, so the job ends when the method returns.
            e.Graphics.DrawString(Mid(Form1.di72.Text, landscapeSkip + 1), font9, Brushes.Black, rectfDi72, FormatRight)

        End If


    End Sub
End Module
