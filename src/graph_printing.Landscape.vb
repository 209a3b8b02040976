Partial Module graph_printing

    ''' <summary>
    ''' Prints one page per call. Which page is drawn depends on the module-level PageNumber,
    ''' not on anything in e. Every value is read from Form1 controls and module arrays at print
    ''' time. The peak search also writes its results back into the public peak arrays and the
    ''' set_label_arry label controls, so printing page one changes what the form shows and what
    ''' page two prints. Handles needs pd2 to be a WithEvents field of this module.
    ''' </summary>
    Private Sub pd2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd2.PrintPage


        ' On a printer, Display means hundredths of an inch, so every coordinate in this
        ' method is in those units.
        e.Graphics.PageUnit = GraphicsUnit.Display '...If this is not set to Display, The Font will be too small 


        ' PageNumber is never reset here. It must be 0 when a print job starts. On the first
        ' call it becomes 1 and HasMorePages is True, so a second call follows. On the second
        ' call it becomes 2 and the job ends. If the job starts from any other value, neither
        ' page block runs and a blank page comes out.
        PageNumber = PageNumber + 1
        If PageNumber >= 2 Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

        ' All seven fonts are regular weight; they differ only in size: 8, 7, 6, 9, 10, 11 and
        ' 12 points. They are created again on every page.
        Dim boldFont As New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        Dim boldFont1 As New Font("Microsoft Sans Serif", 7, FontStyle.Regular)
        Dim boldFont6 As New Font("Microsoft Sans Serif", 6, FontStyle.Regular)
        Dim boldFont2 As New Font("Microsoft Sans Serif", 9, FontStyle.Regular)
        Dim boldFont3 As New Font("Microsoft Sans Serif", 10, FontStyle.Regular)
        Dim boldFont4 As New Font("Microsoft Sans Serif", 11, FontStyle.Regular)
        Dim boldFont5 As New Font("Microsoft Sans Serif", 12, FontStyle.Regular)

        ' All four formats use DirectionRightToLeft, so Near and Far swap sides. stringFormat
        ' (Near) right-aligns text in its rectangle and stringFormat1 (Far) left-aligns it.
        ' That is why the left Y labels hug the plot edge at 91 and the right Y labels start
        ' at the edge at 1001. Dropping the flag would push both label columns away from the
        ' plot. stringFormat2 (Center) looks the same in either direction.
        Dim stringFormat As New StringFormat(StringFormatFlags.DirectionRightToLeft)
        Dim stringFormat1 As New StringFormat(StringFormatFlags.DirectionRightToLeft)
        Dim stringFormat2 As New StringFormat(StringFormatFlags.DirectionRightToLeft)
        Dim stringFormat3 As New StringFormat(StringFormatFlags.DirectionRightToLeft)

        Dim style As Integer
        ' These values match FontStyle Regular 0, Bold 1 and Italic 2. Any other text leaves
        ' the style Regular.
        If Form1.ComboBox3.Text = "Regular" Then style = 0
        If Form1.ComboBox3.Text = "Italic" Then style = 2
        If Form1.ComboBox3.Text = "Bold" Then style = 1
        ' CSng throws if ComboBox2 is not a number in the current culture. The size must also
        ' be above 0.
        Dim boldFont7 As New Font(Form1.ComboBox1.Text, CSng(Form1.ComboBox2.Text), CType(style, FontStyle), GraphicsUnit.Point)

        stringFormat.Alignment = StringAlignment.Near
        stringFormat1.Alignment = StringAlignment.Far
        stringFormat2.Alignment = StringAlignment.Center

        If PageNumber = 1 Then


            ' The grid is drawn first so the frame and curve paint over it.
            If ShowGrid Then
                Dim d As Integer
                'Vertical Lines
                For d = 91 To 819 Step 91
                    e.Graphics.DrawLine(Pens.LightSkyBlue, d + 91, 106, d + 91, 716)
                Next
                'Horizontal Lines
                For d = 61 To 549 Step 61
                    e.Graphics.DrawLine(Pens.LightSkyBlue, 91, d + 106, 1001, d + 106)
                Next
            End If

            ' The outer frame runs from 45,60 to 1047,762, so the page must be at least about
            ' 10.5 inches wide at the Display unit.
            e.Graphics.DrawRectangle(Pens.Black, 45, 60, 1002, 702)
            ' Plot box: x from 91 to 1001 and y from 106 to 716. Every curve and label
            ' position below is computed against this box.
            e.Graphics.DrawRectangle(Pens.Black, 91, 106, 910, 610)

            ' Width 910 and Height 610 are the scale divisors for the curve and the peak
            ' labels. Changing this rectangle rescales both.
            Dim rectf2 As New RectangleF(91, 106, 910, 610)
            If Form1.CheckBox1.CheckState = CheckState.Checked Then
                Dim scanR, ymaxR As Single
                ' Automatic scale: scanR is angle per drawing unit and ymaxR is counts per
                ' unit. Example: ScanRange 90 and YmaxPublic 1000 give 90/910 and 1000/610. A
                ' point at Angle(1) + 45 with 500 counts then lands at x 455 + 91 = 546 and y
                ' 716 - 305 = 411, the centre of the plot box. Both ranges must be nonzero.
                scanR = ScanRange / rectf2.Width
                ymaxR = YmaxPublic / rectf2.Height
                For j As Integer = 1 To LimitX
                    ' Leaves the loop at j = LimitX - 1 before drawing, so segments join
                    ' points 1 to LimitX - 1. Angle and rawCPS are read only up to index
                    ' LimitX - 1.
                    If LimitX = j + 1 Then GoTo skipgraph
                    ' x is measured from Angle(1), so the first point always sits on the left
                    ' edge at 91. y is subtracted from the 716 baseline because page y grows
                    ' downward.
                    x1 = Angle(j) / scanR - Angle(1) / scanR : y1 = rawCPS(j) / ymaxR
                    x2 = Angle(j + 1) / scanR - Angle(1) / scanR : y2 = rawCPS(j + 1) / ymaxR
                    e.Graphics.DrawLine(drawPen1, x1 + 91, 716 - y1, x2 + 91, 716 - y2)
                Next
            End If

skipgraph:
            If Form1.CheckBox2.CheckState = CheckState.Checked Then
                Dim startS, startScale, scalerange, scanR2, scanR3 As Single
                Dim stopScale, startyScale, yscalerange As Integer

                ' Manual scale: NumericUpDown1 and NumericUpDown2 give the start and stop
                ' angle, and NumericUpDown3 gives the top of the Y axis.
                startS = Form1.NumericUpDown1.Value
                startScale = Form1.NumericUpDown1.Value
                startyScale = ((Form1.NumericUpDown1.Value - StartAngle) / StepSize) + 1


                ' Assigning to Integer rounds to nearest with ties to even. Example:
                ' StartAngle 10, StepSize 0.02 and a stop of 50 give 2000 points.
                stopScale = (Form1.NumericUpDown2.Value - StartAngle) / StepSize
                scalerange = Form1.NumericUpDown2.Value - Form1.NumericUpDown1.Value
                yscalerange = Form1.NumericUpDown3.Value


                scanR2 = scalerange / rectf2.Width
                scanR3 = yscalerange / rectf2.Height
                ' Eleven tick values, at indexes 1 to 11, each a tenth of the range apart.
                ' Example: a start of 20 and a stop of 80 give 20, 26, ... 80. The same text
                ' goes to the top and bottom rows.
                For i As Integer = 0 To 10
                    set_label_arry.xbScale(i + 1).Text = Math.Round(startS + (scalerange / 10 * i), 2)
                    set_label_arry.xtScale(i + 1).Text = Math.Round(startS + (scalerange / 10 * i), 2)
                Next
                For j As Integer = 0 To 10
                    ' With a Y top of 5000 the ticks read 0, 500, ... 5000, rounded to whole
                    ' counts.
                    set_label_arry.ylScale(j + 1).Text = Math.Round((yscalerange / 10 * j), 0)
                    set_label_arry.yrScale(j + 1).Text = Math.Round((yscalerange / 10 * j), 0)
                Next

                ' Like the automatic loop, this stops one point before stopScale. It starts at
                ' the chosen start angle's own point, startyScale, so nothing is drawn left of
                ' the plot edge at 91.
                For k As Integer = startyScale To stopScale
                    If stopScale = k + 1 Then GoTo skipgraph2
                    x1 = Angle(k) / scanR2 - startScale / scanR2 : y1 = rawCPS(k) / scanR3
                    x2 = Angle(k + 1) / scanR2 - startScale / scanR2 : y2 = rawCPS(k + 1) / scanR3
                    e.Graphics.DrawLine(drawPen1, x1 + 91, 716 - y1, x2 + 91, 716 - y2)
                Next

skipgraph2:
            End If
            If task_peak_search Then

                ' The local arrays hold indexes 0 to 1000. Candidates are stored up to slot
                ' pmLoop + 1, so nS / ppWidth must stay below 1000.
                Dim pkList(1000) As Integer
                Dim pkNumber As Integer = 0
                Dim pkAngle(1000), pkSpacing(1000) As Single
                Dim pkSpPublic(1000) As Integer
                Dim pcNew, pwNumber, k As Integer
                Dim psNew(), pqNew(), phWidth() As Single
                Dim ppNew() As Integer
                Dim ktc, ktcRight, ktcLeft As Integer



                ' String times number is converted by VB at run time. An empty or non-numeric
                ' box throws InvalidCastException. Example: a width of "2" gives a 20-point
                ' window, and a height of "5" gives a cut of 100 counts. ppWidth must come out
                ' at least 1, because a 0 makes nS / ppWidth infinite and the Integer
                ' conversion below overflows.
                Dim ppWidth As Integer = CInt(Form1.tb_psWidth.Text * 10)
                Dim pqHEight_cut As Integer = CInt(Form1.tb_psHeight.Text * 20)

                ' pmLoop is the number of full windows and prStep is the number of leftover
                ' points. With nS 1001 and ppWidth 20 that is 50 windows and 1 leftover point.
                Dim pmLoop As Integer = Int(nS / ppWidth)
                Dim prStep As Integer = nS - CInt(pmLoop * ppWidth)

                Dim psStart, psEnd, lCount, kCount, jCount As Integer
                ' Splits the scan into pmLoop windows of ppWidth points, 1..20, 21..40 and so
                ' on when ppWidth is 20, and keeps the highest point of each window as a
                ' candidate peak. Each window yields exactly one candidate, even when the
                ' window has no real peak; the height cut further down removes the weak ones.
                For lCount = 1 To pmLoop
                    psStart = (1 + (ppWidth * (lCount - 1)))
                    psEnd = ppWidth * lCount
                    For kCount = psStart To psEnd
                        ' psStart is reused as the running index of the maximum. Each point is
                        ' compared with the best found so far, not with the window start. The
                        ' test is strict, so on equal counts the earliest point in the window
                        ' wins.
                        If ps_CPS(psStart) < ps_CPS(kCount) Then psStart = kCount
                    Next

                    pkAngle(lCount) = ps_Angle(psStart)
                    pkSpacing(lCount) = ps_Spacing(psStart)
                    pkSpPublic(lCount) = ps_CPS(psStart)
                    pkList(lCount) = psStart

                Next


                ' After a For loop the counter is one past its end value. Here kCount is
                ' ppWidth * pmLoop + 1 and lCount is pmLoop + 1. If pmLoop is 0 the outer loop
                ' never runs, kCount keeps its initial 0, and the search below starts at index
                ' 1. The leftover candidate takes slot lCount, the last one the filter reads.
                psStart = kCount + 1
                For jCount = 1 + kCount To prStep + kCount - 1
                    If ps_CPS(psStart) < ps_CPS(jCount) Then psStart = jCount
                Next

                pkAngle(lCount) = ps_Angle(psStart)
                pkSpacing(lCount) = ps_Spacing(psStart)
                pkSpPublic(lCount) = rawCPS(psStart)
                pkList(lCount) = psStart

                ' pwNumber is the number of points in one unit of angle, rounded to Integer. A
                ' StepSize of 0.02 gives 50, so each half-height search reaches at most one
                ' angle unit either side of the peak. A StepSize of 0 overflows, and a
                ' StepSize above 2 gives 0, so no walk takes place.
                pwNumber = 1 / StepSize

                For mCount As Integer = 1 To pmLoop + 1
                    ' Only candidates strictly above pqHEight_cut are kept. They are packed
                    ' from slot 1 upward in the public arrays, so pkNumber is the count kept
                    ' so far.
                    If pkSpPublic(mCount) > pqHEight_cut Then
                        pkNumber += 1
                        pkAngleNew(pkNumber) = pkAngle(mCount)
                        pkSpNewPublic(pkNumber) = pkSpacing(mCount)
                        pkCpsPublic(pkNumber) = pkSpPublic(mCount)
                        pkHWDPublic(pkNumber) = pkList(mCount)
                        ' Half height is stored as Integer, so it is rounded to nearest with
                        ' ties to even. A CPS of 101 gives 50.
                        pcNew = pkCpsPublic(pkNumber) / 2
                        ' Looks up the peak's position again by exact Single equality. The
                        ' angle was copied from ps_Angle, so it matches its own entry. If
                        ' there is no match, ktc ends at nS + 1.
                        For ktc = 1 To nS
                            If pkAngleNew(pkNumber) = ps_Angle(ktc) Then Exit For
                        Next
                        ' Walks toward lower indexes, at most pwNumber points, and stops at
                        ' the first point strictly below half height. If the signal never
                        ' falls below half height in that span, the For counter ends one past
                        ' the limit, at ktc - pwNumber - 1. That index is then stored in pkWL.
                        For ktcRight = ktc To ktc - pwNumber Step -1
                            If pcNew > ps_CPS(ktcRight) Then Exit For
                        Next
                        pkWL(pkNumber) = ktcRight
                        ' Same search toward higher indexes. If nothing falls below half
                        ' height, ktcLeft ends at ktc + pwNumber + 1. The higher index goes to
                        ' pkWR, so pkWR is always at or above pkWL.
                        For ktcLeft = ktc To ktc + pwNumber
                            If pcNew > ps_CPS(ktcLeft) Then Exit For
                        Next
                        pkWR(pkNumber) = ktcLeft
                    End If
                    pkHWDPublic(pkNumber) = ps_Angle(pkWR(pkNumber)) - ps_Angle(pkWL(pkNumber)) - StepSize
                Next

                ' The merged table is sized 0 to 72 to match the 72 printed rows, three tables
                ' of 24. More than 72 surviving peaks would run past the end.
                Dim vn As Integer = 0
                ReDim psNew(72)
                ReDim pqNew(72)
                ReDim ppNew(72)
                ReDim phWidth(72)
                For i As Integer = 1 To pkNumber
                    k = i
                    vn += 1
                    ' Two neighbours whose spacing values differ by less than 0.1 count as one
                    ' peak. The one with the higher CPS is kept. On equal CPS, k stays at i
                    ' and the first is kept. The last i has no partner.
                    If i < pkNumber AndAlso pkSpNewPublic(i) - pkSpNewPublic(i + 1) < 0.1 Then
                        If pkCpsPublic(i) > pkCpsPublic(i + 1) Then k = k
                        If pkCpsPublic(i + 1) > pkCpsPublic(i) Then k = k + 1
                        ' VB lets the loop body change a For counter, so this skips the
                        ' partner that was just merged. Only pairs are merged. In a run of
                        ' three close peaks, the third is compared with the fourth, not with
                        ' the survivor.
                        i += 1
                    End If
                    psNew(vn) = pkAngleNew(k)
                    pqNew(vn) = pkSpNewPublic(k)
                    ppNew(vn) = pkCpsPublic(k)
                    phWidth(vn) = pkHWDPublic(k)

                Next


                ' Copies the merged rows back to the front of the public arrays. Slots above
                ' vn keep older values. pnPublic below receives vn, the count after merging.
                For vn2 As Integer = 1 To vn
                    pkAngleNew(vn2) = psNew(vn2)
                    pkSpNewPublic(vn2) = pqNew(vn2)
                    pkCpsPublic(vn2) = ppNew(vn2)
                    pkHWDPublic(vn2) = phWidth(vn2)

                Next


                pnPublic = vn
                Dim pnY As Integer = 78
                Dim pnX As Integer = 86
                Dim pvBrush As Brush = Brushes.Black
                Dim pmStrFormat As New StringFormat
                Dim pqStart As Integer = 1
                Dim pqX, pqY As Integer
                pmStrFormat.FormatFlags = StringFormatFlags.DirectionVertical
                For pqLoop As Integer = pqStart To vn
                    set_label_arry.LAda(pqLoop).Text = Math.Round(pkAngleNew(pqLoop), 3)
                    set_label_arry.LAds(pqLoop).Text = Math.Round(pkSpNewPublic(pqLoop), 3)
                    set_label_arry.LAdc(pqLoop).Text = pkCpsPublic(pqLoop)
                    set_label_arry.LAdi(pqLoop).Text = Math.Round(pkHWDPublic(pqLoop), 4)

                    ' Labels are placed with ScanRange, StartAngle and YmaxPublic, whatever
                    ' scale CheckBox2 sets for the curve. Example: with ScanRange 90, a peak
                    ' at StartAngle + 45 gives 455 + 86 = 541. That is 5 left of where the
                    ' automatic curve puts the same angle, since the automatic curve uses an
                    ' origin of 91 and lines up with the label only when Angle(1) equals
                    ' StartAngle.
                    pqX = pnX + Math.Round((rectf2.Width / ScanRange) * (pkAngleNew(pqLoop) - StartAngle), 0)
                    ' 78 + 610 - h places the label point 28 above the curve point at 716 - h.
                    ' Example: with YmaxPublic 1000 and a CPS of 500, h is 305 and pqY is 383.
                    pqY = pnY + rectf2.Height - (Math.Round((rectf2.Height / YmaxPublic) * pkCpsPublic(pqLoop), 0))
                    set_label_arry.LAdi(24 + (pqLoop)).Text = pqY
                    ' pqY drops below 80 only when the peak is within about 2 units of the
                    ' plot top, above 608 of 610. The label is then moved down to 120 and 10
                    ' to the right, so it starts inside the plot box under the top axis
                    ' labels, which span 89 to 105.
                    If pqY < 80 Then
                        pqY = 120 : pqX = pqX + 10
                    End If
                    Dim pqIPoint As New PointF(pqX, pqY)
                    ' DirectionVertical turns the spacing label on its side. It uses the font
                    ' chosen in ComboBox1 to ComboBox3, not a fixed size.
                    e.Graphics.DrawString(Math.Round(pkSpNewPublic(pqLoop), 3), boldFont7, pvBrush, pqIPoint, pmStrFormat)
                Next
                ' Blanks the unused rows up to 72, so page two does not print peaks left over
                ' from an earlier, longer search.
                For pqLoop1 As Integer = vn + 1 To 72
                    set_label_arry.LAda(pqLoop1).Text = Nothing
                    set_label_arry.LAds(pqLoop1).Text = Nothing
                    set_label_arry.LAdc(pqLoop1).Text = Nothing
                    set_label_arry.LAdi(pqLoop1).Text = Nothing
                Next

            End If

            Dim rectf0 As New RectangleF(45, 40, 1002, 25)
            ' The title is centred over the full frame width, in a 25-tall band from 40 to 65.
            ' It uses the label's own font.
            e.Graphics.DrawString(Mid(Form1.lTitle_P1.Text, g + 1), Form1.lTitle_P1.Font, Brushes.Black, rectf0, stringFormat2)

            ''''''''''''''Y Axis Left Font 8 '''''''''''''''''''''''''
            Dim rectf10 As New RectangleF(32, 705, 58, 16)
            ' The axis labels print whatever text set_label_arry holds. Without CheckBox2,
            ' that text is whatever was last written to those labels outside this method. Mid
            ' needs a start of at least 1, so g must not be negative here or at any other Mid
            ' call.
            e.Graphics.DrawString(Mid(set_label_arry.ylScale(1).Text, g + 1), boldFont, Brushes.Black, rectf10, stringFormat)
            ' Label i sits at 708 - 61i, 16 tall, so it is centred on 716 - 61i. That lines it
            ' up with the horizontal grid lines, since 610 / 10 = 61.
            For i As Integer = 1 To 9
                Dim rectf14 As New RectangleF(32, 708 - (i * 61), 58, 16)
                e.Graphics.DrawString(Mid(set_label_arry.ylScale(i + 1).Text, g + 1), boldFont, Brushes.Black, rectf14, stringFormat)
            Next
            Dim rectf12 As New RectangleF(32, 103, 58, 16)
            e.Graphics.DrawString(Mid(set_label_arry.ylScale(11).Text, g + 1), boldFont, Brushes.Black, rectf12, stringFormat)
            ''''''''''''End Y Axis Left'''''''''''''
            ''''''''''''Y Axis Right''''''''''''''''
            Dim rectf11 As New RectangleF(1003, 705, 58, 16)
            ' These are left-aligned through stringFormat1, starting just right of the plot
            ' edge at 1001.
            e.Graphics.DrawString(Mid(set_label_arry.yrScale(1).Text, g + 1), boldFont, Brushes.Black, rectf11, stringFormat1)
            For i As Integer = 1 To 9
                Dim rectf15 As New RectangleF(1003, 708 - (i * 61), 58, 16)
                e.Graphics.DrawString(Mid(set_label_arry.yrScale(i + 1).Text, g + 1), boldFont, Brushes.Black, rectf15, stringFormat1)
            Next
            Dim rectf13 As New RectangleF(1003, 103, 58, 16)
            e.Graphics.DrawString(Mid(set_label_arry.yrScale(11).Text, g + 1), boldFont, Brushes.Black, rectf13, stringFormat1)

            ''''''''''''''' Y Axis Right End'''''''''''''''''''''

            ''''''''''''''X Axis Top Font 8'''''''''''''''''''''''''
            For i As Integer = 0 To 10
                ' The 58-wide boxes start at 63 + 91i, so their centres fall at 92 + 91i. That
                ' is the left edge at 91 plus tenths of the 910 width. The top row sits
                ' between 89 and 105, just above the plot at 106.
                Dim rectf16 As New RectangleF(63 + (i * 91), 89, 58, 16)
                e.Graphics.DrawString(Mid(set_label_arry.xtScale(i + 1).Text, g + 1), boldFont, Brushes.Black, rectf16, stringFormat2)
            Next
            ''''''''''''''X axis Top ends '''''''''''''''''''''''
            ''''''''''''''X Axis Bottom Font 8''''''''''''''''''''''
            For i As Integer = 0 To 10
                ' The bottom row sits between 718 and 734, just below the baseline at 716.
                Dim rectf17 As New RectangleF(63 + (i * 91), 718, 58, 16)
                e.Graphics.DrawString(Mid(set_label_arry.xbScale(i + 1).Text, g + 1), boldFont, Brushes.Black, rectf17, stringFormat2)
            Next
            ''''''''''''''X axis Bottom Ends '''''''''''''''''''''

            ''''''''''''''''''''''''' X-Y Axis Title'''''''''''''''''''
            Dim rectf20 As New RectangleF(45, 744, 1002, 20)
            e.Graphics.DrawString(Form1.xyTitle_P1.Text, Form1.xyTitle_P1.Font, Brushes.Black, rectf20, stringFormat2)
            ''''''''''''''''''''''''' X-Y Axis Title End'''''''''''''

            Dim rectf40 As New RectangleF(45, 763, 1002, 20)
            e.Graphics.DrawString("www.labvendor.example", boldFont6, Brushes.Black, rectf40, stringFormat)

        End If
        ' With "None" there is no data page, so the job ends after page one. On page one this
        ' exit comes after all drawing.
        If GraphDetails = "None" Then e.HasMorePages = False : Exit Sub
        If PageNumber = 2 Then


            Const leftmargin As Integer = 95
            ' Seven rows of 20 from y 58. Narrow 105-wide boxes at 95 and 418 hold the
            ' captions, and 214-wide boxes at 200 and 523 hold the values.
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 20, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 40, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 60, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 80, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 100, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, leftmargin, 58 + 120, 105, 20)

            e.Graphics.DrawRectangle(Pens.Black, 418, 58, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 20, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 40, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 60, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 80, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 100, 105, 20)
            e.Graphics.DrawRectangle(Pens.Black, 418, 58 + 120, 105, 20)


            e.Graphics.DrawRectangle(Pens.Black, 200, 58, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 20, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 40, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 60, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 80, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 100, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 200, 58 + 120, 214, 20)

            e.Graphics.DrawRectangle(Pens.Black, 523, 58, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 20, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 40, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 60, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 80, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 100, 214, 20)
            e.Graphics.DrawRectangle(Pens.Black, 523, 58 + 120, 214, 20)

            Const firsttable As Integer = 202
            ''''''''''''''''''''''''' The three Tables''''''''''''''''''
            e.Graphics.DrawRectangle(Pens.Black, 95, firsttable, 212, 20)
            e.Graphics.DrawRectangle(Pens.Black, 310, firsttable, 212, 20)
            e.Graphics.DrawRectangle(Pens.Black, 525, firsttable, 212, 20)
            e.Graphics.DrawRectangle(Pens.Black, 95, firsttable + 20, 212, 320)
            e.Graphics.DrawRectangle(Pens.Black, 310, firsttable + 20, 212, 320)
            e.Graphics.DrawRectangle(Pens.Black, 525, firsttable + 20, 212, 320)
            '''''''''''''''''''''''''''''' End the three Tables ''''''''''''''

            Dim rectfz As New RectangleF(95, 543, 642, 20)
            e.Graphics.DrawString("www.labvendor.example", boldFont6, Brushes.Black, rectfz, stringFormat)


            'Column 1

            Dim rectf8 As New RectangleF(98, 60, 105, 20)
            ' The caption column uses the l controls. Each text rectangle is shifted 3 right
            ' and 2 down from its box.
            e.Graphics.DrawString(Mid(Form1.lSample.Text, g + 1), boldFont2, Brushes.Black, rectf8, stringFormat1)
            Dim rectfa As New RectangleF(98, 80, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lDateTime.Text, g + 1), boldFont2, Brushes.Black, rectfa, stringFormat1)
            Dim rectfd As New RectangleF(98, 100, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lFileName.Text, g + 1), boldFont2, Brushes.Black, rectfd, stringFormat1)
            Dim rectfe As New RectangleF(98, 120, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lStartAngle.Text, g + 1), boldFont2, Brushes.Black, rectfe, stringFormat1)
            Dim rectff As New RectangleF(98, 140, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lStopAngle.Text, g + 1), boldFont2, Brushes.Black, rectff, stringFormat1)
            Dim rectfg As New RectangleF(98, 160, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lStepSize.Text, g + 1), boldFont2, Brushes.Black, rectfg, stringFormat1)
            Dim rectfh As New RectangleF(98, 180, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lStepTime.Text, g + 1), boldFont2, Brushes.Black, rectfh, stringFormat1)

            'Column 2
            Dim rectfi As New RectangleF(421, 60, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lSource.Text, g + 1), boldFont2, Brushes.Black, rectfi, stringFormat1)
            Dim rectfz1 As New RectangleF(421, 80, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lHVmA.Text, g + 1), boldFont2, Brushes.Black, rectfz1, stringFormat1)
            Dim rectfm As New RectangleF(421, 100, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lScanRange.Text, g + 1), boldFont2, Brushes.Black, rectfm, stringFormat1)
            Dim rectfn As New RectangleF(421, 120, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lTotalSteps.Text, g + 1), boldFont2, Brushes.Black, rectfn, stringFormat1)
            Dim rectfo As New RectangleF(421, 140, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lOperator.Text, g + 1), boldFont2, Brushes.Black, rectfo, stringFormat1)
            Dim rectfp As New RectangleF(421, 160, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lInCharge.Text, g + 1), boldFont2, Brushes.Black, rectfp, stringFormat1)
            Dim rectfq As New RectangleF(421, 180, 105, 20)
            e.Graphics.DrawString(Mid(Form1.lRemarks.Text, g + 1), boldFont2, Brushes.Black, rectfq, stringFormat1)

            'column 3
            Dim rectfj As New RectangleF(210, 60, 214, 20)
            ' The value column uses the t controls for the same seven rows, in the same order
            ' as the captions.
            e.Graphics.DrawString(Mid(Form1.tSample.Text, g + 1), boldFont2, Brushes.Black, rectfj, stringFormat1)
            Dim rectfz2 As New RectangleF(210, 80, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tDateTime.Text, g + 1), boldFont2, Brushes.Black, rectfz2, stringFormat1)
            Dim rectfr As New RectangleF(210, 100, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tFileName.Text, g + 1), boldFont2, Brushes.Black, rectfr, stringFormat1)
            Dim rectft As New RectangleF(210, 120, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tStartAngle.Text, g + 1), boldFont2, Brushes.Black, rectft, stringFormat1)
            Dim rectfu As New RectangleF(210, 140, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tStopAngle.Text, g + 1), boldFont2, Brushes.Black, rectfu, stringFormat1)
            Dim rectfv As New RectangleF(210, 160, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tStepSize.Text, g + 1), boldFont2, Brushes.Black, rectfv, stringFormat1)
            Dim rectfw As New RectangleF(210, 180, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tStepTime.Text, g + 1), boldFont2, Brushes.Black, rectfw, stringFormat1)

            'column 4
            Dim rectfk As New RectangleF(533, 60, 214, 20)
            ' The first value on the right comes from lambda_alpha1, not from a control.
            e.Graphics.DrawString(Mid(lambda_alpha1, g + 1), boldFont2, Brushes.Black, rectfk, stringFormat1)
            Dim rectfz21 As New RectangleF(533, 80, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tHVmA.Text, g + 1), boldFont2, Brushes.Black, rectfz21, stringFormat1)
            Dim rectfq1 As New RectangleF(533, 100, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tScanRange.Text, g + 1), boldFont2, Brushes.Black, rectfq1, stringFormat1)
            Dim rectfx As New RectangleF(533, 120, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tTotalSteps.Text, g + 1), boldFont2, Brushes.Black, rectfx, stringFormat1)
            Dim rectfy As New RectangleF(533, 140, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tOperator.Text, g + 1), boldFont2, Brushes.Black, rectfy, stringFormat1)
            Dim rectfl As New RectangleF(533, 160, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tInCharge.Text, g + 1), boldFont2, Brushes.Black, rectfl, stringFormat1)
            Dim rectfm1 As New RectangleF(533, 180, 214, 20)
            e.Graphics.DrawString(Mid(Form1.tRemarks.Text, g + 1), boldFont2, Brushes.Black, rectfm1, stringFormat1)

            'first table
            Dim rectfz3 As New RectangleF(100, 204, 212, 20)
            ' stringFormat1 left-aligns the header. The spaces in the text line the words up
            ' over the four 45-wide data columns.
            e.Graphics.DrawString(Mid(" Angle    Spacing    CPS      FWHM", g + 1), boldFont2, Brushes.Black, rectfz3, stringFormat1)
            Dim rectfz31 As New RectangleF(315, 204, 212, 20)
            e.Graphics.DrawString(Mid(" Angle    Spacing    CPS      FWHM", g + 1), boldFont2, Brushes.Black, rectfz31, stringFormat1)
            Dim rectfz32 As New RectangleF(530, 204, 212, 20)
            e.Graphics.DrawString(Mid(" Angle    Spacing    CPS      FWHM", g + 1), boldFont2, Brushes.Black, rectfz32, stringFormat1)


            'da
            Dim rectfDa1 As New RectangleF(100, 225, 45, 15)
            ' Each table has 24 rows at a pitch of 13 from y 225. The last row starts at 524
            ' and, at 15 tall, ends at 539, inside the body that ends at 542. The columns for
            ' angle, spacing, CPS and width start at 100, 154, 208 and 261.
            e.Graphics.DrawString(Mid(Form1.da1.Text, g + 1), boldFont2, Brushes.Black, rectfDa1, stringFormat1)
            Dim rectfDa2 As New RectangleF(100, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da2.Text, g + 1), boldFont2, Brushes.Black, rectfDa2, stringFormat1)
            Dim rectfDa3 As New RectangleF(100, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da3.Text, g + 1), boldFont2, Brushes.Black, rectfDa3, stringFormat1)
            Dim rectfDa4 As New RectangleF(100, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da4.Text, g + 1), boldFont2, Brushes.Black, rectfDa4, stringFormat1)
            Dim rectfDa5 As New RectangleF(100, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da5.Text, g + 1), boldFont2, Brushes.Black, rectfDa5, stringFormat1)
            Dim rectfDa6 As New RectangleF(100, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da6.Text, g + 1), boldFont2, Brushes.Black, rectfDa6, stringFormat1)
            Dim rectfDa7 As New RectangleF(100, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da7.Text, g + 1), boldFont2, Brushes.Black, rectfDa7, stringFormat1)
            Dim rectfDa8 As New RectangleF(100, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da8.Text, g + 1), boldFont2, Brushes.Black, rectfDa8, stringFormat1)
            Dim rectfDa9 As New RectangleF(100, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da9.Text, g + 1), boldFont2, Brushes.Black, rectfDa9, stringFormat1)
            Dim rectfDa10 As New RectangleF(100, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da10.Text, g + 1), boldFont2, Brushes.Black, rectfDa10, stringFormat1)
            Dim rectfDa11 As New RectangleF(100, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da11.Text, g + 1), boldFont2, Brushes.Black, rectfDa11, stringFormat1)
            Dim rectfDa12 As New RectangleF(100, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da12.Text, g + 1), boldFont2, Brushes.Black, rectfDa12, stringFormat1)
            Dim rectfDa13 As New RectangleF(100, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da13.Text, g + 1), boldFont2, Brushes.Black, rectfDa13, stringFormat1)
            Dim rectfDa14 As New RectangleF(100, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da14.Text, g + 1), boldFont2, Brushes.Black, rectfDa14, stringFormat1)
            Dim rectfDa15 As New RectangleF(100, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da15.Text, g + 1), boldFont2, Brushes.Black, rectfDa15, stringFormat1)
            Dim rectfDa16 As New RectangleF(100, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da16.Text, g + 1), boldFont2, Brushes.Black, rectfDa16, stringFormat1)
            Dim rectfDa17 As New RectangleF(100, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da17.Text, g + 1), boldFont2, Brushes.Black, rectfDa17, stringFormat1)
            Dim rectfDa18 As New RectangleF(100, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da18.Text, g + 1), boldFont2, Brushes.Black, rectfDa18, stringFormat1)
            Dim rectfDa19 As New RectangleF(100, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da19.Text, g + 1), boldFont2, Brushes.Black, rectfDa19, stringFormat1)
            Dim rectfDa20 As New RectangleF(100, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da20.Text, g + 1), boldFont2, Brushes.Black, rectfDa20, stringFormat1)
            Dim rectfDa21 As New RectangleF(100, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da21.Text, g + 1), boldFont2, Brushes.Black, rectfDa21, stringFormat1)
            Dim rectfDa22 As New RectangleF(100, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da22.Text, g + 1), boldFont2, Brushes.Black, rectfDa22, stringFormat1)
            Dim rectfDa23 As New RectangleF(100, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da23.Text, g + 1), boldFont2, Brushes.Black, rectfDa23, stringFormat1)
            Dim rectfDa24 As New RectangleF(100, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da24.Text, g + 1), boldFont2, Brushes.Black, rectfDa24, stringFormat1)

            'ds
            Dim rectfDs1 As New RectangleF(154, 225, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds1.Text, g + 1), boldFont2, Brushes.Black, rectfDs1, stringFormat1)
            Dim rectfDs2 As New RectangleF(154, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds2.Text, g + 1), boldFont2, Brushes.Black, rectfDs2, stringFormat1)
            Dim rectfDs3 As New RectangleF(154, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds3.Text, g + 1), boldFont2, Brushes.Black, rectfDs3, stringFormat1)
            Dim rectfDs4 As New RectangleF(154, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds4.Text, g + 1), boldFont2, Brushes.Black, rectfDs4, stringFormat1)
            Dim rectfDs5 As New RectangleF(154, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds5.Text, g + 1), boldFont2, Brushes.Black, rectfDs5, stringFormat1)
            Dim rectfDs6 As New RectangleF(154, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds6.Text, g + 1), boldFont2, Brushes.Black, rectfDs6, stringFormat1)
            Dim rectfDs7 As New RectangleF(154, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds7.Text, g + 1), boldFont2, Brushes.Black, rectfDs7, stringFormat1)
            Dim rectfDs8 As New RectangleF(154, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds8.Text, g + 1), boldFont2, Brushes.Black, rectfDs8, stringFormat1)
            Dim rectfDs9 As New RectangleF(154, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds9.Text, g + 1), boldFont2, Brushes.Black, rectfDs9, stringFormat1)
            Dim rectfDs10 As New RectangleF(154, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds10.Text, g + 1), boldFont2, Brushes.Black, rectfDs10, stringFormat1)
            Dim rectfDs11 As New RectangleF(154, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds11.Text, g + 1), boldFont2, Brushes.Black, rectfDs11, stringFormat1)
            Dim rectfDs12 As New RectangleF(154, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds12.Text, g + 1), boldFont2, Brushes.Black, rectfDs12, stringFormat1)
            Dim rectfDs13 As New RectangleF(154, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds13.Text, g + 1), boldFont2, Brushes.Black, rectfDs13, stringFormat1)
            Dim rectfDs14 As New RectangleF(154, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds14.Text, g + 1), boldFont2, Brushes.Black, rectfDs14, stringFormat1)
            Dim rectfDs15 As New RectangleF(154, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds15.Text, g + 1), boldFont2, Brushes.Black, rectfDs15, stringFormat1)
            Dim rectfDs16 As New RectangleF(154, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds16.Text, g + 1), boldFont2, Brushes.Black, rectfDs16, stringFormat1)
            Dim rectfDs17 As New RectangleF(154, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds17.Text, g + 1), boldFont2, Brushes.Black, rectfDs17, stringFormat1)
            Dim rectfDs18 As New RectangleF(154, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds18.Text, g + 1), boldFont2, Brushes.Black, rectfDs18, stringFormat1)
            Dim rectfDs19 As New RectangleF(154, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds19.Text, g + 1), boldFont2, Brushes.Black, rectfDs19, stringFormat1)
            Dim rectfDs20 As New RectangleF(154, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds20.Text, g + 1), boldFont2, Brushes.Black, rectfDs20, stringFormat1)
            Dim rectfDs21 As New RectangleF(154, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds21.Text, g + 1), boldFont2, Brushes.Black, rectfDs21, stringFormat1)
            Dim rectfDs22 As New RectangleF(154, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds22.Text, g + 1), boldFont2, Brushes.Black, rectfDs22, stringFormat1)
            Dim rectfDs23 As New RectangleF(154, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds23.Text, g + 1), boldFont2, Brushes.Black, rectfDs23, stringFormat1)
            Dim rectfDs24 As New RectangleF(154, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds24.Text, g + 1), boldFont2, Brushes.Black, rectfDs24, stringFormat1)

            'dc
            Dim rectfDc1 As New RectangleF(208, 225, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc1.Text, g + 1), boldFont2, Brushes.Black, rectfDc1, stringFormat1)
            Dim rectfDc2 As New RectangleF(208, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc2.Text, g + 1), boldFont2, Brushes.Black, rectfDc2, stringFormat1)
            Dim rectfDc3 As New RectangleF(208, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc3.Text, g + 1), boldFont2, Brushes.Black, rectfDc3, stringFormat1)
            Dim rectfDc4 As New RectangleF(208, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc4.Text, g + 1), boldFont2, Brushes.Black, rectfDc4, stringFormat1)
            Dim rectfDc5 As New RectangleF(208, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc5.Text, g + 1), boldFont2, Brushes.Black, rectfDc5, stringFormat1)
            Dim rectfDc6 As New RectangleF(208, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc6.Text, g + 1), boldFont2, Brushes.Black, rectfDc6, stringFormat1)
            Dim rectfDc7 As New RectangleF(208, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc7.Text, g + 1), boldFont2, Brushes.Black, rectfDc7, stringFormat1)
            Dim rectfDc8 As New RectangleF(208, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc8.Text, g + 1), boldFont2, Brushes.Black, rectfDc8, stringFormat1)
            Dim rectfDc9 As New RectangleF(208, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc9.Text, g + 1), boldFont2, Brushes.Black, rectfDc9, stringFormat1)
            Dim rectfDc10 As New RectangleF(208, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc10.Text, g + 1), boldFont2, Brushes.Black, rectfDc10, stringFormat1)
            Dim rectfDc11 As New RectangleF(208, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc11.Text, g + 1), boldFont2, Brushes.Black, rectfDc11, stringFormat1)
            Dim rectfDc12 As New RectangleF(208, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc12.Text, g + 1), boldFont2, Brushes.Black, rectfDc12, stringFormat1)
            Dim rectfDc13 As New RectangleF(208, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc13.Text, g + 1), boldFont2, Brushes.Black, rectfDc13, stringFormat1)
            Dim rectfDc14 As New RectangleF(208, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc14.Text, g + 1), boldFont2, Brushes.Black, rectfDc14, stringFormat1)
            Dim rectfDc15 As New RectangleF(208, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc15.Text, g + 1), boldFont2, Brushes.Black, rectfDc15, stringFormat1)
            Dim rectfDc16 As New RectangleF(208, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc16.Text, g + 1), boldFont2, Brushes.Black, rectfDc16, stringFormat1)
            Dim rectfDc17 As New RectangleF(208, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc17.Text, g + 1), boldFont2, Brushes.Black, rectfDc17, stringFormat1)
            Dim rectfDc18 As New RectangleF(208, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc18.Text, g + 1), boldFont2, Brushes.Black, rectfDc18, stringFormat1)
            Dim rectfDc19 As New RectangleF(208, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc19.Text, g + 1), boldFont2, Brushes.Black, rectfDc19, stringFormat1)
            Dim rectfDc20 As New RectangleF(208, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc20.Text, g + 1), boldFont2, Brushes.Black, rectfDc20, stringFormat1)
            Dim rectfDc21 As New RectangleF(208, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc21.Text, g + 1), boldFont2, Brushes.Black, rectfDc21, stringFormat1)
            Dim rectfDc22 As New RectangleF(208, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc22.Text, g + 1), boldFont2, Brushes.Black, rectfDc22, stringFormat1)
            Dim rectfDc23 As New RectangleF(208, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc23.Text, g + 1), boldFont2, Brushes.Black, rectfDc23, stringFormat1)
            Dim rectfDc24 As New RectangleF(208, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc24.Text, g + 1), boldFont2, Brushes.Black, rectfDc24, stringFormat1)

            'di
            Dim rectfDi1 As New RectangleF(261, 225, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di1.Text, g + 1), boldFont2, Brushes.Black, rectfDi1, stringFormat1)
            Dim rectfDi2 As New RectangleF(261, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di2.Text, g + 1), boldFont2, Brushes.Black, rectfDi2, stringFormat1)
            Dim rectfDi3 As New RectangleF(261, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di3.Text, g + 1), boldFont2, Brushes.Black, rectfDi3, stringFormat1)
            Dim rectfDi4 As New RectangleF(261, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di4.Text, g + 1), boldFont2, Brushes.Black, rectfDi4, stringFormat1)
            Dim rectfDi5 As New RectangleF(261, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di5.Text, g + 1), boldFont2, Brushes.Black, rectfDi5, stringFormat1)
            Dim rectfDi6 As New RectangleF(261, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di6.Text, g + 1), boldFont2, Brushes.Black, rectfDi6, stringFormat1)
            Dim rectfDi7 As New RectangleF(261, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di7.Text, g + 1), boldFont2, Brushes.Black, rectfDi7, stringFormat1)
            Dim rectfDi8 As New RectangleF(261, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di8.Text, g + 1), boldFont2, Brushes.Black, rectfDi8, stringFormat1)
            Dim rectfDi9 As New RectangleF(261, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di9.Text, g + 1), boldFont2, Brushes.Black, rectfDi9, stringFormat1)
            Dim rectfDi10 As New RectangleF(261, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di10.Text, g + 1), boldFont2, Brushes.Black, rectfDi10, stringFormat1)
            Dim rectfDi11 As New RectangleF(261, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di11.Text, g + 1), boldFont2, Brushes.Black, rectfDi11, stringFormat1)
            Dim rectfDi12 As New RectangleF(261, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di12.Text, g + 1), boldFont2, Brushes.Black, rectfDi12, stringFormat1)
            Dim rectfDi13 As New RectangleF(261, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di13.Text, g + 1), boldFont2, Brushes.Black, rectfDi13, stringFormat1)
            Dim rectfDi14 As New RectangleF(261, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di14.Text, g + 1), boldFont2, Brushes.Black, rectfDi14, stringFormat1)
            Dim rectfDi15 As New RectangleF(261, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di15.Text, g + 1), boldFont2, Brushes.Black, rectfDi15, stringFormat1)
            Dim rectfDi16 As New RectangleF(261, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di16.Text, g + 1), boldFont2, Brushes.Black, rectfDi16, stringFormat1)
            Dim rectfDi17 As New RectangleF(261, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di17.Text, g + 1), boldFont2, Brushes.Black, rectfDi17, stringFormat1)
            Dim rectfDi18 As New RectangleF(261, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di18.Text, g + 1), boldFont2, Brushes.Black, rectfDi18, stringFormat1)
            Dim rectfDi19 As New RectangleF(261, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di19.Text, g + 1), boldFont2, Brushes.Black, rectfDi19, stringFormat1)
            Dim rectfDi20 As New RectangleF(261, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di20.Text, g + 1), boldFont2, Brushes.Black, rectfDi20, stringFormat1)
            Dim rectfDi21 As New RectangleF(261, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di21.Text, g + 1), boldFont2, Brushes.Black, rectfDi21, stringFormat1)
            Dim rectfDi22 As New RectangleF(261, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di22.Text, g + 1), boldFont2, Brushes.Black, rectfDi22, stringFormat1)
            Dim rectfDi23 As New RectangleF(261, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di23.Text, g + 1), boldFont2, Brushes.Black, rectfDi23, stringFormat1)
            Dim rectfDi24 As New RectangleF(261, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di24.Text, g + 1), boldFont2, Brushes.Black, rectfDi24, stringFormat1)

            '2 table
            'da
            Dim rectfDa25 As New RectangleF(290, 225, 45, 15)
            ' Rows 25 to 48 of the peak list go in the second table.
            e.Graphics.DrawString(Mid(Form1.da25.Text, g + 1), boldFont2, Brushes.Black, rectfDa25, stringFormat1)
            Dim rectfDa26 As New RectangleF(290, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da26.Text, g + 1), boldFont2, Brushes.Black, rectfDa26, stringFormat1)
            Dim rectfDa27 As New RectangleF(290, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da27.Text, g + 1), boldFont2, Brushes.Black, rectfDa27, stringFormat1)
            Dim rectfDa28 As New RectangleF(290, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da28.Text, g + 1), boldFont2, Brushes.Black, rectfDa28, stringFormat1)
            Dim rectfDa29 As New RectangleF(290, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da29.Text, g + 1), boldFont2, Brushes.Black, rectfDa29, stringFormat1)
            Dim rectfDa30 As New RectangleF(290, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da30.Text, g + 1), boldFont2, Brushes.Black, rectfDa30, stringFormat1)
            Dim rectfDa31 As New RectangleF(290, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da31.Text, g + 1), boldFont2, Brushes.Black, rectfDa31, stringFormat1)
            Dim rectfDa32 As New RectangleF(290, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da32.Text, g + 1), boldFont2, Brushes.Black, rectfDa32, stringFormat1)
            Dim rectfDa33 As New RectangleF(290, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da33.Text, g + 1), boldFont2, Brushes.Black, rectfDa33, stringFormat1)
            Dim rectfDa34 As New RectangleF(290, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da34.Text, g + 1), boldFont2, Brushes.Black, rectfDa34, stringFormat1)
            Dim rectfDa35 As New RectangleF(290, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da35.Text, g + 1), boldFont2, Brushes.Black, rectfDa35, stringFormat1)
            Dim rectfDa36 As New RectangleF(290, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da36.Text, g + 1), boldFont2, Brushes.Black, rectfDa36, stringFormat1)
            Dim rectfDa37 As New RectangleF(290, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da37.Text, g + 1), boldFont2, Brushes.Black, rectfDa37, stringFormat1)
            Dim rectfDa38 As New RectangleF(290, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da38.Text, g + 1), boldFont2, Brushes.Black, rectfDa38, stringFormat1)
            Dim rectfDa39 As New RectangleF(290, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da39.Text, g + 1), boldFont2, Brushes.Black, rectfDa39, stringFormat1)
            Dim rectfDa40 As New RectangleF(290, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da40.Text, g + 1), boldFont2, Brushes.Black, rectfDa40, stringFormat1)
            Dim rectfDa41 As New RectangleF(290, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da41.Text, g + 1), boldFont2, Brushes.Black, rectfDa41, stringFormat1)
            Dim rectfDa42 As New RectangleF(290, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da42.Text, g + 1), boldFont2, Brushes.Black, rectfDa42, stringFormat1)
            Dim rectfDa43 As New RectangleF(290, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da43.Text, g + 1), boldFont2, Brushes.Black, rectfDa43, stringFormat1)
            Dim rectfDa44 As New RectangleF(290, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da44.Text, g + 1), boldFont2, Brushes.Black, rectfDa44, stringFormat1)
            Dim rectfDa45 As New RectangleF(290, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da45.Text, g + 1), boldFont2, Brushes.Black, rectfDa45, stringFormat1)
            Dim rectfDa46 As New RectangleF(290, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da46.Text, g + 1), boldFont2, Brushes.Black, rectfDa46, stringFormat1)
            Dim rectfDa47 As New RectangleF(290, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da47.Text, g + 1), boldFont2, Brushes.Black, rectfDa47, stringFormat1)
            Dim rectfDa48 As New RectangleF(290, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da48.Text, g + 1), boldFont2, Brushes.Black, rectfDa48, stringFormat1)

            'ds
            Dim rectfDs25 As New RectangleF(375, 225, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds25.Text, g + 1), boldFont2, Brushes.Black, rectfDs25, stringFormat1)
            Dim rectfDs26 As New RectangleF(375, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds26.Text, g + 1), boldFont2, Brushes.Black, rectfDs26, stringFormat1)
            Dim rectfDs27 As New RectangleF(375, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds27.Text, g + 1), boldFont2, Brushes.Black, rectfDs27, stringFormat1)
            Dim rectfDs28 As New RectangleF(375, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds28.Text, g + 1), boldFont2, Brushes.Black, rectfDs28, stringFormat1)
            Dim rectfDs29 As New RectangleF(375, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds29.Text, g + 1), boldFont2, Brushes.Black, rectfDs29, stringFormat1)
            Dim rectfDs30 As New RectangleF(375, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds30.Text, g + 1), boldFont2, Brushes.Black, rectfDs30, stringFormat1)
            Dim rectfDs31 As New RectangleF(375, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds31.Text, g + 1), boldFont2, Brushes.Black, rectfDs31, stringFormat1)
            Dim rectfDs32 As New RectangleF(375, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds32.Text, g + 1), boldFont2, Brushes.Black, rectfDs32, stringFormat1)
            Dim rectfDs33 As New RectangleF(375, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds33.Text, g + 1), boldFont2, Brushes.Black, rectfDs33, stringFormat1)
            Dim rectfDs34 As New RectangleF(375, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds34.Text, g + 1), boldFont2, Brushes.Black, rectfDs34, stringFormat1)
            Dim rectfDs35 As New RectangleF(375, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds35.Text, g + 1), boldFont2, Brushes.Black, rectfDs35, stringFormat1)
            Dim rectfDs36 As New RectangleF(375, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds36.Text, g + 1), boldFont2, Brushes.Black, rectfDs36, stringFormat1)
            Dim rectfDs37 As New RectangleF(375, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds37.Text, g + 1), boldFont2, Brushes.Black, rectfDs37, stringFormat1)
            Dim rectfDs38 As New RectangleF(375, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds38.Text, g + 1), boldFont2, Brushes.Black, rectfDs38, stringFormat1)
            Dim rectfDs39 As New RectangleF(375, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds39.Text, g + 1), boldFont2, Brushes.Black, rectfDs39, stringFormat1)
            Dim rectfDs40 As New RectangleF(375, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds40.Text, g + 1), boldFont2, Brushes.Black, rectfDs40, stringFormat1)
            Dim rectfDs41 As New RectangleF(375, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds41.Text, g + 1), boldFont2, Brushes.Black, rectfDs41, stringFormat1)
            Dim rectfDs42 As New RectangleF(375, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds42.Text, g + 1), boldFont2, Brushes.Black, rectfDs42, stringFormat1)
            Dim rectfDs43 As New RectangleF(375, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds43.Text, g + 1), boldFont2, Brushes.Black, rectfDs43, stringFormat1)
            Dim rectfDs44 As New RectangleF(375, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds44.Text, g + 1), boldFont2, Brushes.Black, rectfDs44, stringFormat1)
            Dim rectfDs45 As New RectangleF(375, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds45.Text, g + 1), boldFont2, Brushes.Black, rectfDs45, stringFormat1)
            Dim rectfDs46 As New RectangleF(375, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds46.Text, g + 1), boldFont2, Brushes.Black, rectfDs46, stringFormat1)
            Dim rectfDs47 As New RectangleF(375, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds47.Text, g + 1), boldFont2, Brushes.Black, rectfDs47, stringFormat1)
            Dim rectfDs48 As New RectangleF(375, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds48.Text, g + 1), boldFont2, Brushes.Black, rectfDs48, stringFormat1)

            'dc
            Dim rectfDc25 As New RectangleF(437, 225, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc25.Text, g + 1), boldFont2, Brushes.Black, rectfDc25, stringFormat1)
            Dim rectfDc26 As New RectangleF(437, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc26.Text, g + 1), boldFont2, Brushes.Black, rectfDc26, stringFormat1)
            Dim rectfDc27 As New RectangleF(437, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc27.Text, g + 1), boldFont2, Brushes.Black, rectfDc27, stringFormat1)
            Dim rectfDc28 As New RectangleF(437, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc28.Text, g + 1), boldFont2, Brushes.Black, rectfDc28, stringFormat1)
            Dim rectfDc29 As New RectangleF(437, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc29.Text, g + 1), boldFont2, Brushes.Black, rectfDc29, stringFormat1)
            Dim rectfDc30 As New RectangleF(437, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc30.Text, g + 1), boldFont2, Brushes.Black, rectfDc30, stringFormat1)
            Dim rectfDc31 As New RectangleF(437, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc31.Text, g + 1), boldFont2, Brushes.Black, rectfDc31, stringFormat1)
            Dim rectfDc32 As New RectangleF(437, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc32.Text, g + 1), boldFont2, Brushes.Black, rectfDc32, stringFormat1)
            Dim rectfDc33 As New RectangleF(437, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc33.Text, g + 1), boldFont2, Brushes.Black, rectfDc33, stringFormat1)
            Dim rectfDc34 As New RectangleF(437, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc34.Text, g + 1), boldFont2, Brushes.Black, rectfDc34, stringFormat1)
            Dim rectfDc35 As New RectangleF(437, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc35.Text, g + 1), boldFont2, Brushes.Black, rectfDc35, stringFormat1)
            Dim rectfDc36 As New RectangleF(437, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc36.Text, g + 1), boldFont2, Brushes.Black, rectfDc36, stringFormat1)
            Dim rectfDc37 As New RectangleF(437, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.Dc37.Text, g + 1), boldFont2, Brushes.Black, rectfDc37, stringFormat1)
            Dim rectfDc38 As New RectangleF(437, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc38.Text, g + 1), boldFont2, Brushes.Black, rectfDc38, stringFormat1)
            Dim rectfDc39 As New RectangleF(437, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc39.Text, g + 1), boldFont2, Brushes.Black, rectfDc39, stringFormat1)
            Dim rectfDc40 As New RectangleF(437, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc40.Text, g + 1), boldFont2, Brushes.Black, rectfDc40, stringFormat1)
            Dim rectfDc41 As New RectangleF(437, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc41.Text, g + 1), boldFont2, Brushes.Black, rectfDc41, stringFormat1)
            Dim rectfDc42 As New RectangleF(437, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc42.Text, g + 1), boldFont2, Brushes.Black, rectfDc42, stringFormat1)
            Dim rectfDc43 As New RectangleF(437, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc43.Text, g + 1), boldFont2, Brushes.Black, rectfDc43, stringFormat1)
            Dim rectfDc44 As New RectangleF(437, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc44.Text, g + 1), boldFont2, Brushes.Black, rectfDc44, stringFormat1)
            Dim rectfDc45 As New RectangleF(437, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc45.Text, g + 1), boldFont2, Brushes.Black, rectfDc45, stringFormat1)
            Dim rectfDc46 As New RectangleF(437, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc46.Text, g + 1), boldFont2, Brushes.Black, rectfDc46, stringFormat1)
            Dim rectfDc47 As New RectangleF(437, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc47.Text, g + 1), boldFont2, Brushes.Black, rectfDc47, stringFormat1)
            Dim rectfDc48 As New RectangleF(437, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc48.Text, g + 1), boldFont2, Brushes.Black, rectfDc48, stringFormat1)

            'di
            Dim rectfDi25 As New RectangleF(491, 225, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di25.Text, g + 1), boldFont2, Brushes.Black, rectfDi25, stringFormat1)
            Dim rectfDi26 As New RectangleF(491, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di26.Text, g + 1), boldFont2, Brushes.Black, rectfDi26, stringFormat1)
            Dim rectfDi27 As New RectangleF(491, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di27.Text, g + 1), boldFont2, Brushes.Black, rectfDi27, stringFormat1)
            Dim rectfDi28 As New RectangleF(491, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di28.Text, g + 1), boldFont2, Brushes.Black, rectfDi28, stringFormat1)
            Dim rectfDi29 As New RectangleF(491, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di29.Text, g + 1), boldFont2, Brushes.Black, rectfDi29, stringFormat1)
            Dim rectfDi30 As New RectangleF(491, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di30.Text, g + 1), boldFont2, Brushes.Black, rectfDi30, stringFormat1)
            Dim rectfDi31 As New RectangleF(491, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di31.Text, g + 1), boldFont2, Brushes.Black, rectfDi31, stringFormat1)
            Dim rectfDi32 As New RectangleF(491, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di32.Text, g + 1), boldFont2, Brushes.Black, rectfDi32, stringFormat1)
            Dim rectfDi33 As New RectangleF(491, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di33.Text, g + 1), boldFont2, Brushes.Black, rectfDi33, stringFormat1)
            Dim rectfDi34 As New RectangleF(491, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di34.Text, g + 1), boldFont2, Brushes.Black, rectfDi34, stringFormat1)
            Dim rectfDi35 As New RectangleF(491, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di35.Text, g + 1), boldFont2, Brushes.Black, rectfDi35, stringFormat1)
            Dim rectfDi36 As New RectangleF(491, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di36.Text, g + 1), boldFont2, Brushes.Black, rectfDi36, stringFormat1)
            Dim rectfDi37 As New RectangleF(491, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di37.Text, g + 1), boldFont2, Brushes.Black, rectfDi37, stringFormat1)
            Dim rectfDi38 As New RectangleF(491, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di38.Text, g + 1), boldFont2, Brushes.Black, rectfDi38, stringFormat1)
            Dim rectfDi39 As New RectangleF(491, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di39.Text, g + 1), boldFont2, Brushes.Black, rectfDi39, stringFormat1)
            Dim rectfDi40 As New RectangleF(491, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di40.Text, g + 1), boldFont2, Brushes.Black, rectfDi40, stringFormat1)
            Dim rectfDi41 As New RectangleF(491, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di41.Text, g + 1), boldFont2, Brushes.Black, rectfDi41, stringFormat1)
            Dim rectfDi42 As New RectangleF(491, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di42.Text, g + 1), boldFont2, Brushes.Black, rectfDi42, stringFormat1)
            Dim rectfDi43 As New RectangleF(491, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di43.Text, g + 1), boldFont2, Brushes.Black, rectfDi43, stringFormat1)
            Dim rectfDi44 As New RectangleF(491, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di44.Text, g + 1), boldFont2, Brushes.Black, rectfDi44, stringFormat1)
            Dim rectfDi45 As New RectangleF(491, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di45.Text, g + 1), boldFont2, Brushes.Black, rectfDi45, stringFormat1)
            Dim rectfDi46 As New RectangleF(491, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di46.Text, g + 1), boldFont2, Brushes.Black, rectfDi46, stringFormat1)
            Dim rectfDi47 As New RectangleF(491, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di47.Text, g + 1), boldFont2, Brushes.Black, rectfDi47, stringFormat1)
            Dim rectfDi48 As New RectangleF(491, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di48.Text, g + 1), boldFont2, Brushes.Black, rectfDi48, stringFormat1)

            '3 table
            'da
            Dim rectfDa49 As New RectangleF(530, 225, 45, 15)
            ' Rows 49 to 72 go in the third table. That makes 72 rows in all, matching the
            ' arrays sized to 72 above.
            e.Graphics.DrawString(Mid(Form1.da49.Text, g + 1), boldFont2, Brushes.Black, rectfDa49, stringFormat1)
            Dim rectfDa50 As New RectangleF(530, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da50.Text, g + 1), boldFont2, Brushes.Black, rectfDa50, stringFormat1)
            Dim rectfDa51 As New RectangleF(530, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da51.Text, g + 1), boldFont2, Brushes.Black, rectfDa51, stringFormat1)
            Dim rectfDa52 As New RectangleF(530, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da52.Text, g + 1), boldFont2, Brushes.Black, rectfDa52, stringFormat1)
            Dim rectfDa53 As New RectangleF(530, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da53.Text, g + 1), boldFont2, Brushes.Black, rectfDa53, stringFormat1)
            Dim rectfDa54 As New RectangleF(530, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da54.Text, g + 1), boldFont2, Brushes.Black, rectfDa54, stringFormat1)
            Dim rectfDa55 As New RectangleF(530, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da55.Text, g + 1), boldFont2, Brushes.Black, rectfDa55, stringFormat1)
            Dim rectfDa56 As New RectangleF(530, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da56.Text, g + 1), boldFont2, Brushes.Black, rectfDa56, stringFormat1)
            Dim rectfDa57 As New RectangleF(530, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da57.Text, g + 1), boldFont2, Brushes.Black, rectfDa57, stringFormat1)
            Dim rectfDa58 As New RectangleF(530, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da58.Text, g + 1), boldFont2, Brushes.Black, rectfDa58, stringFormat1)
            Dim rectfDa59 As New RectangleF(530, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da59.Text, g + 1), boldFont2, Brushes.Black, rectfDa59, stringFormat1)
            Dim rectfDa60 As New RectangleF(530, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da60.Text, g + 1), boldFont2, Brushes.Black, rectfDa60, stringFormat1)
            Dim rectfDa61 As New RectangleF(530, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da61.Text, g + 1), boldFont2, Brushes.Black, rectfDa61, stringFormat1)
            Dim rectfDa62 As New RectangleF(530, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da62.Text, g + 1), boldFont2, Brushes.Black, rectfDa62, stringFormat1)
            Dim rectfDa63 As New RectangleF(530, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da63.Text, g + 1), boldFont2, Brushes.Black, rectfDa63, stringFormat1)
            Dim rectfDa64 As New RectangleF(530, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da64.Text, g + 1), boldFont2, Brushes.Black, rectfDa64, stringFormat1)
            Dim rectfDa65 As New RectangleF(530, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da65.Text, g + 1), boldFont2, Brushes.Black, rectfDa65, stringFormat1)
            Dim rectfDa66 As New RectangleF(530, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da66.Text, g + 1), boldFont2, Brushes.Black, rectfDa66, stringFormat1)
            Dim rectfDa67 As New RectangleF(530, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da67.Text, g + 1), boldFont2, Brushes.Black, rectfDa67, stringFormat1)
            Dim rectfDa68 As New RectangleF(530, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da68.Text, g + 1), boldFont2, Brushes.Black, rectfDa68, stringFormat1)
            Dim rectfDa69 As New RectangleF(530, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da69.Text, g + 1), boldFont2, Brushes.Black, rectfDa69, stringFormat1)
            Dim rectfDa70 As New RectangleF(530, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da70.Text, g + 1), boldFont2, Brushes.Black, rectfDa70, stringFormat1)
            Dim rectfDa71 As New RectangleF(530, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da71.Text, g + 1), boldFont2, Brushes.Black, rectfDa71, stringFormat1)
            Dim rectfDa72 As New RectangleF(530, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.da72.Text, g + 1), boldFont2, Brushes.Black, rectfDa72, stringFormat1)

            'ds
            Dim rectfDs49 As New RectangleF(590, 225, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds49.Text, g + 1), boldFont2, Brushes.Black, rectfDs49, stringFormat1)
            Dim rectfDs50 As New RectangleF(590, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds50.Text, g + 1), boldFont2, Brushes.Black, rectfDs50, stringFormat1)
            Dim rectfDs51 As New RectangleF(590, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds51.Text, g + 1), boldFont2, Brushes.Black, rectfDs51, stringFormat1)
            Dim rectfDs52 As New RectangleF(590, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds52.Text, g + 1), boldFont2, Brushes.Black, rectfDs52, stringFormat1)
            Dim rectfDs53 As New RectangleF(590, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds53.Text, g + 1), boldFont2, Brushes.Black, rectfDs53, stringFormat1)
            Dim rectfDs54 As New RectangleF(590, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds54.Text, g + 1), boldFont2, Brushes.Black, rectfDs54, stringFormat1)
            Dim rectfDs55 As New RectangleF(590, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds55.Text, g + 1), boldFont2, Brushes.Black, rectfDs55, stringFormat1)
            Dim rectfDs56 As New RectangleF(590, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds56.Text, g + 1), boldFont2, Brushes.Black, rectfDs56, stringFormat1)
            Dim rectfDs57 As New RectangleF(590, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds57.Text, g + 1), boldFont2, Brushes.Black, rectfDs57, stringFormat1)
            Dim rectfDs58 As New RectangleF(590, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds58.Text, g + 1), boldFont2, Brushes.Black, rectfDs58, stringFormat1)
            Dim rectfDs59 As New RectangleF(590, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds59.Text, g + 1), boldFont2, Brushes.Black, rectfDs59, stringFormat1)
            Dim rectfDs60 As New RectangleF(590, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds60.Text, g + 1), boldFont2, Brushes.Black, rectfDs60, stringFormat1)
            Dim rectfDs61 As New RectangleF(590, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds61.Text, g + 1), boldFont2, Brushes.Black, rectfDs61, stringFormat1)
            Dim rectfDs62 As New RectangleF(590, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds62.Text, g + 1), boldFont2, Brushes.Black, rectfDs62, stringFormat1)
            Dim rectfDs63 As New RectangleF(590, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds63.Text, g + 1), boldFont2, Brushes.Black, rectfDs63, stringFormat1)
            Dim rectfDs64 As New RectangleF(590, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds64.Text, g + 1), boldFont2, Brushes.Black, rectfDs64, stringFormat1)
            Dim rectfDs65 As New RectangleF(590, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds65.Text, g + 1), boldFont2, Brushes.Black, rectfDs65, stringFormat1)
            Dim rectfDs66 As New RectangleF(590, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds66.Text, g + 1), boldFont2, Brushes.Black, rectfDs66, stringFormat1)
            Dim rectfDs67 As New RectangleF(590, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds67.Text, g + 1), boldFont2, Brushes.Black, rectfDs67, stringFormat1)
            Dim rectfDs68 As New RectangleF(590, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds68.Text, g + 1), boldFont2, Brushes.Black, rectfDs68, stringFormat1)
            Dim rectfDs69 As New RectangleF(590, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds69.Text, g + 1), boldFont2, Brushes.Black, rectfDs69, stringFormat1)
            Dim rectfDs70 As New RectangleF(590, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds70.Text, g + 1), boldFont2, Brushes.Black, rectfDs70, stringFormat1)
            Dim rectfDs71 As New RectangleF(590, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds71.Text, g + 1), boldFont2, Brushes.Black, rectfDs71, stringFormat1)
            Dim rectfDs72 As New RectangleF(590, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.ds72.Text, g + 1), boldFont2, Brushes.Black, rectfDs72, stringFormat1)

            'dc
            Dim rectfDc49 As New RectangleF(652, 225, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc49.Text, g + 1), boldFont2, Brushes.Black, rectfDc49, stringFormat1)
            Dim rectfDc50 As New RectangleF(652, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc50.Text, g + 1), boldFont2, Brushes.Black, rectfDc50, stringFormat1)
            Dim rectfDc51 As New RectangleF(652, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc51.Text, g + 1), boldFont2, Brushes.Black, rectfDc51, stringFormat1)
            Dim rectfDc52 As New RectangleF(652, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc52.Text, g + 1), boldFont2, Brushes.Black, rectfDc52, stringFormat1)
            Dim rectfDc53 As New RectangleF(652, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc53.Text, g + 1), boldFont2, Brushes.Black, rectfDc53, stringFormat1)
            Dim rectfDc54 As New RectangleF(652, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc54.Text, g + 1), boldFont2, Brushes.Black, rectfDc54, stringFormat1)
            Dim rectfDc55 As New RectangleF(652, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc55.Text, g + 1), boldFont2, Brushes.Black, rectfDc55, stringFormat1)
            Dim rectfDc56 As New RectangleF(652, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc56.Text, g + 1), boldFont2, Brushes.Black, rectfDc56, stringFormat1)
            Dim rectfDc57 As New RectangleF(652, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc57.Text, g + 1), boldFont2, Brushes.Black, rectfDc57, stringFormat1)
            Dim rectfDc58 As New RectangleF(652, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc58.Text, g + 1), boldFont2, Brushes.Black, rectfDc58, stringFormat1)
            Dim rectfDc59 As New RectangleF(652, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc59.Text, g + 1), boldFont2, Brushes.Black, rectfDc59, stringFormat1)
            Dim rectfDc60 As New RectangleF(652, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc60.Text, g + 1), boldFont2, Brushes.Black, rectfDc60, stringFormat1)
            Dim rectfDc61 As New RectangleF(652, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc61.Text, g + 1), boldFont2, Brushes.Black, rectfDc61, stringFormat1)
            Dim rectfDc62 As New RectangleF(652, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc62.Text, g + 1), boldFont2, Brushes.Black, rectfDc62, stringFormat1)
            Dim rectfDc63 As New RectangleF(652, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc63.Text, g + 1), boldFont2, Brushes.Black, rectfDc63, stringFormat1)
            Dim rectfDc64 As New RectangleF(652, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc64.Text, g + 1), boldFont2, Brushes.Black, rectfDc64, stringFormat1)
            Dim rectfDc65 As New RectangleF(652, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc65.Text, g + 1), boldFont2, Brushes.Black, rectfDc65, stringFormat1)
            Dim rectfDc66 As New RectangleF(652, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc66.Text, g + 1), boldFont2, Brushes.Black, rectfDc66, stringFormat1)
            Dim rectfDc67 As New RectangleF(652, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc67.Text, g + 1), boldFont2, Brushes.Black, rectfDc67, stringFormat1)
            Dim rectfDc68 As New RectangleF(652, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc68.Text, g + 1), boldFont2, Brushes.Black, rectfDc68, stringFormat1)
            Dim rectfDc69 As New RectangleF(652, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc69.Text, g + 1), boldFont2, Brushes.Black, rectfDc69, stringFormat1)
            Dim rectfDc70 As New RectangleF(652, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc70.Text, g + 1), boldFont2, Brushes.Black, rectfDc70, stringFormat1)
            Dim rectfDc71 As New RectangleF(652, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc71.Text, g + 1), boldFont2, Brushes.Black, rectfDc71, stringFormat1)
            Dim rectfDc72 As New RectangleF(652, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.dc72.Text, g + 1), boldFont2, Brushes.Black, rectfDc72, stringFormat1)


            '4 table
            'di
            Dim rectfDi49 As New RectangleF(706, 225, 45, 15)
            ' di49 to di72 are the last column of the third table, on the same rows as da49 to
            ' dc72.
            e.Graphics.DrawString(Mid(Form1.di49.Text, g + 1), boldFont2, Brushes.Black, rectfDi49, stringFormat1)
            Dim rectfDi50 As New RectangleF(706, 225 + 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di50.Text, g + 1), boldFont2, Brushes.Black, rectfDi50, stringFormat1)
            Dim rectfDi51 As New RectangleF(706, 225 + 13 * 2, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di51.Text, g + 1), boldFont2, Brushes.Black, rectfDi51, stringFormat1)
            Dim rectfDi52 As New RectangleF(706, 225 + 13 * 3, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di52.Text, g + 1), boldFont2, Brushes.Black, rectfDi52, stringFormat1)
            Dim rectfDi53 As New RectangleF(706, 225 + 13 * 4, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di53.Text, g + 1), boldFont2, Brushes.Black, rectfDi53, stringFormat1)
            Dim rectfDi54 As New RectangleF(706, 225 + 13 * 5, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di54.Text, g + 1), boldFont2, Brushes.Black, rectfDi54, stringFormat1)
            Dim rectfDi55 As New RectangleF(706, 225 + 13 * 6, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di55.Text, g + 1), boldFont2, Brushes.Black, rectfDi55, stringFormat1)
            Dim rectfDi56 As New RectangleF(706, 225 + 13 * 7, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di56.Text, g + 1), boldFont2, Brushes.Black, rectfDi56, stringFormat1)
            Dim rectfDi57 As New RectangleF(706, 225 + 13 * 8, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di57.Text, g + 1), boldFont2, Brushes.Black, rectfDi57, stringFormat1)
            Dim rectfDi58 As New RectangleF(706, 225 + 13 * 9, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di58.Text, g + 1), boldFont2, Brushes.Black, rectfDi58, stringFormat1)
            Dim rectfDi59 As New RectangleF(706, 225 + 13 * 10, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di59.Text, g + 1), boldFont2, Brushes.Black, rectfDi59, stringFormat1)
            Dim rectfDi60 As New RectangleF(706, 225 + 13 * 11, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di60.Text, g + 1), boldFont2, Brushes.Black, rectfDi60, stringFormat1)
            Dim rectfDi61 As New RectangleF(706, 225 + 13 * 12, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di61.Text, g + 1), boldFont2, Brushes.Black, rectfDi61, stringFormat1)
            Dim rectfDi62 As New RectangleF(706, 225 + 13 * 13, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di62.Text, g + 1), boldFont2, Brushes.Black, rectfDi62, stringFormat1)
            Dim rectfDi63 As New RectangleF(706, 225 + 13 * 14, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di63.Text, g + 1), boldFont2, Brushes.Black, rectfDi63, stringFormat1)
            Dim rectfDi64 As New RectangleF(706, 225 + 13 * 15, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di64.Text, g + 1), boldFont2, Brushes.Black, rectfDi64, stringFormat1)
            Dim rectfDi65 As New RectangleF(706, 225 + 13 * 16, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di65.Text, g + 1), boldFont2, Brushes.Black, rectfDi65, stringFormat1)
            Dim rectfDi66 As New RectangleF(706, 225 + 13 * 17, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di66.Text, g + 1), boldFont2, Brushes.Black, rectfDi66, stringFormat1)
            Dim rectfDi67 As New RectangleF(706, 225 + 13 * 18, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di67.Text, g + 1), boldFont2, Brushes.Black, rectfDi67, stringFormat1)
            Dim rectfDi68 As New RectangleF(706, 225 + 13 * 19, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di68.Text, g + 1), boldFont2, Brushes.Black, rectfDi68, stringFormat1)
            Dim rectfDi69 As New RectangleF(706, 225 + 13 * 20, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di69.Text, g + 1), boldFont2, Brushes.Black, rectfDi69, stringFormat1)
            Dim rectfDi70 As New RectangleF(706, 225 + 13 * 21, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di70.Text, g + 1), boldFont2, Brushes.Black, rectfDi70, stringFormat1)
            Dim rectfDi71 As New RectangleF(706, 225 + 13 * 22, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di71.Text, g + 1), boldFont2, Brushes.Black, rectfDi71, stringFormat1)
            Dim rectfDi72 As New RectangleF(706, 225 + 13 * 23, 45, 15)
            e.Graphics.DrawString(Mid(Form1.di72.Text, g + 1), boldFont2, Brushes.Black, rectfDi72, stringFormat1)

        End If


    End Sub
End Module
