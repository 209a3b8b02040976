' Prints one portrait page: a framed graph of the scan's counts against angle, its axis numbers
' and title, and, unless GraphDetails is "None", a block of sample information and a 72-row table
' of angle, spacing, count and width values taken from Form1. The single PrintPage handler reads
' sample data from module-level arrays (Angle, rawCPS, ps_Angle, ps_CPS, ps_Spacing) and scan
' settings (StartAngle, StepSize, ScanRange, Ymax, nS), and reads text and choices from Form1
' controls. It also writes shared state: the zoom section sets the axis-label texts in
' set_label_arry that are printed further down, and the peak search rewrites ae, sg, ct, pW, wL,
' wR, pnPublic and the LAda/LAds/LAdc/LAdi label texts. Order on the page matters, because later
' drawing covers earlier drawing: grid, then frames and curves, then peak labels, then axis text,
' title and the details block.
Imports System.Drawing.Printing

Partial Module graph_printing

    ''' <summary>
    ''' Runs once for each page pd1 prints. e.HasMorePages is never set, so it keeps its default of
    ''' False and every print job ends after this one page. All sections draw onto e.Graphics with
    ''' fixed coordinates, and sections may depend on text that an earlier section wrote.
    ''' </summary>
    Private Sub pd1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd1.PrintPage

        ' With the Display unit a printer works in hundredths of an inch, so every coordinate
        ' below is in those units. Example: the deepest drawing, the footer at y 1044 to 1064,
        ' ends about 10.6 inches down the sheet. This must be set before any drawing call, because
        ' lines and rectangles are read in the current page unit.
        e.Graphics.PageUnit = GraphicsUnit.Display

        ' The Font(name, size) constructor measures in points, so these sizes on paper do not
        ' depend on the page unit. font8 is used for axis numbers, font9 for the details block and
        ' table, and font6 for the footer line.
        Dim font8 As New Font("Microsoft Sans Serif", 8), font7 As New Font("Microsoft Sans Serif", 7), font6 As New Font("Microsoft Sans Serif", 6)
        Dim font9 As New Font("Microsoft Sans Serif", 9), font10 As New Font("Microsoft Sans Serif", 10), font11 As New Font("Microsoft Sans Serif", 11)
        Dim font12 As New Font("Microsoft Sans Serif", 12), fStyle As Integer

        ' Every format is built right-to-left, which swaps the meaning of Near and Far
        ' horizontally. Near puts text against the right edge of its rectangle and Far puts it
        ' against the left edge. So FormatLeft right-aligns text, FormatRight left-aligns it, and
        ' FormatMiddle still centres.
        Dim FormatLeft As New StringFormat(StringFormatFlags.DirectionRightToLeft)
        Dim FormatCenter As New StringFormat(StringFormatFlags.DirectionRightToLeft)
        Dim FormatMiddle As New StringFormat(StringFormatFlags.DirectionRightToLeft)
        Dim FormatRight As New StringFormat(StringFormatFlags.DirectionRightToLeft)

        Dim graphFont As Font

        ' The three accepted texts map straight onto FontStyle values: Regular is 0, Bold is 1 and
        ' Italic is 2. Any other text, including an empty box, leaves fStyle at its default of 0,
        ' so the peak labels print in the regular style.
        If Form1.ComboBox3.Text = "Regular" Then
            fStyle = 0
        End If
        If Form1.ComboBox3.Text = "Italic" Then
            fStyle = 2
        End If
        If Form1.ComboBox3.Text = "Bold" Then
            fStyle = 1
        End If
        ' graphFont is used only for the vertical spacing labels drawn at the peaks. The family
        ' name comes from ComboBox1 and the size, in points, from ComboBox2, so the printed label
        ' size follows what the user picked and not the page unit.
        graphFont = New Font(Form1.ComboBox1.Text, CSng(Form1.ComboBox2.Text), CType(fStyle, System.Drawing.FontStyle), GraphicsUnit.Point)

        ' These alignments are read under the right-to-left direction set above. That is why
        ' FormatLeft (Near) sets the left y-axis numbers flush against their right edge, next to
        ' the frame.
        FormatLeft.Alignment = StringAlignment.Near
        FormatRight.Alignment = StringAlignment.Far
        FormatMiddle.Alignment = StringAlignment.Center

        '***************************** Printing Graph  ****************************************

        If ShowGrid Then

            ' The grid is drawn before the frame and the curves, so the curves and frame lines are
            ' painted over it.
            Dim p1 As Integer

            ' p1 takes 9 values, 55 to 495, which give vertical lines at x 196, 251, up to 636.
            ' With the frame edges at 141 and 691, the 550-unit width splits into 10 columns of
            ' 55. This matches the 55-unit spacing of the 11 x-axis numbers printed below.
            For p1 = 55 To 495 Step 55
                e.Graphics.DrawLine(Pens.LightSkyBlue, p1 + 141, 108, p1 + 141, 509)
            Next

            ' Nine horizontal lines fall at y 148 to 468, 40 apart. The frame is 401 tall, so the
            ' bottom row runs from 468 to 509 and is 41 units high. The y-axis numbers below are
            ' placed on this 40-unit pitch.
            For p1 = 40 To 360 Step 40
                e.Graphics.DrawLine(Pens.LightSkyBlue, 141, p1 + 108, 691, p1 + 108)
            Next

        End If

        ' The outer border spans x 95 to 737 and y 62 to 554. The details boxes and the footer
        ' line reuse the same left and right edges, 95 and 737.
        e.Graphics.DrawRectangle(Pens.Black, 95, 62, 642, 492)
        ' The plot frame spans x 141 to 691 (width 550) and y 108 to 509 (height 401). The curve
        ' code repeats 141 and 509 as literal offsets and RectXYAxis repeats 550 and 401. Moving
        ' or resizing the frame therefore means changing every one of these numbers together.
        e.Graphics.DrawRectangle(Pens.Black, 141, 108, 550, 401)

        ' From here on, any runtime error jumps to L0, which shows it and ends the handler.
        ' Examples are an index past an array bound or non-numeric text in tb_psWidth or
        ' tb_psHeight. The page then prints with only what was drawn before the error. The
        ' font-size conversion above runs before this line, so a bad size raises out of the
        ' handler instead.
        On Error GoTo L0

        ' Only the Width and Height of this rectangle are read, as divisors for the scales. Its
        ' position is never used, because the curve code adds 141 and subtracts from 509 on its
        ' own.
        Dim RectXYAxis As New RectangleF(141, 108, 550, 401)

        ' draw data
        ' Full-scan curve: Angle(1) maps to x = 141 and the scan range fills the frame width.
        ' Counts are scaled so that Ymax reaches the frame top. If both boxes are checked, both
        ' curves are drawn on the same frame.
        If Form1.CheckBox1.CheckState = CheckState.Checked Then
            Dim CPS_XScale As Single
            Dim CPS_YScale As Single
            ' The x scale is degrees per drawing unit. Example: ScanRange 60 gives 60 / 550, about
            ' 0.1091, so a sample 30 degrees past Angle(1) lands 30 / 0.1091 = 275 units in, at x
            ' 416. Subtracting Angle(1) / CPS_XScale pins the first sample to the left frame edge
            ' whatever StartAngle is.
            CPS_XScale = ScanRange / RectXYAxis.Width
            ' The y scale is counts per drawing unit. Example: Ymax 1600 gives about 3.99, so a
            ' count of 800 rises about 200.5 units to y of about 308.5. Nothing clips the drawing,
            ' so counts above Ymax are drawn above the frame top.
            CPS_YScale = Ymax / RectXYAxis.Height

            ' The early exit fires when k1 reaches LimitX - 1, before that pass draws anything.
            ' Example: with LimitX 1500, the segments run from samples 1 to 2 through samples 1498
            ' to 1499.
            For k1 As Integer = 1 To LimitX
                If LimitX = k1 + 1 Then Exit For
                ' x1, y1, x2 and y2 are module-level variables and not locals. After printing they
                ' keep the last segment's values, and other code in the module sees them.
                x1 = (Angle(k1) / CPS_XScale) - (Angle(1) / CPS_XScale)
                y1 = rawCPS(k1) / CPS_YScale
                x2 = (Angle(k1 + 1) / CPS_XScale) - (Angle(1) / CPS_XScale)
                y2 = rawCPS(k1 + 1) / CPS_YScale
                ' Page y grows downward, so 509 - y puts a count of 0 on the frame bottom and
                ' larger counts higher on the page.
                e.Graphics.DrawLine(drawPen1, x1 + 141, 509 - y1, x2 + 141, 509 - y2)
            Next

        End If

        If Form1.CheckBox2.CheckState = CheckState.Checked Then

            ' The zoom section redraws the curve so that the NumericUpDown1 to NumericUpDown2
            ' angle range fills the frame and NumericUpDown3 sets the count at the frame top.
            Dim vFrom, vETA, ETA_Scale As Single
            Dim I, Range, xu, x11, x22 As Integer

            vFrom = CSng(Form1.NumericUpDown1.Value)
            ' The zoom start angle is turned into a 1-based sample index, with sample k taken to
            ' sit at StartAngle + (k - 1) * StepSize. CInt rounds half to even and absorbs small
            ' floating error. Example: StartAngle 10, StepSize 0.02 and a start of 20 give 10 /
            ' 0.02 + 1 = 501.
            x11 = CInt((CSng(Form1.NumericUpDown1.Value) - StartAngle) / StepSize + 1)
            ' This index has no + 1. Example: with the same settings and an end of 30 it is 1000.
            ' With the early exit below, the last segment drawn ends at sample 999.
            x22 = CInt((CSng(Form1.NumericUpDown2.Value) - StartAngle) / StepSize)
            ' The two Decimal values are subtracted before the result is converted to Single, so
            ' the span carries no rounding from the separate conversions. Example: 30 - 20 gives
            ' 10.
            vETA = CSng(Form1.NumericUpDown2.Value - Form1.NumericUpDown1.Value)
            Range = CInt(Form1.NumericUpDown3.Value)
            ' ETA_Scale is degrees per drawing unit across the zoom span. Example: a span of 10
            ' gives 10 / 550, about 0.01818, so the sample at 25 lands (25 - 20) / 0.01818 = 275
            ' units in, at x 416.
            ETA_Scale = vETA / RectXYAxis.Width
            ' The zoom's y scale comes from NumericUpDown3 and not from Ymax, so a zoomed peak can
            ' rise above the frame when Range is set below its count. Example: Range 5000 gives
            ' about 12.47 counts per unit.
            Dim CPS_Scale1 As Single = Range / RectXYAxis.Height

            ' Writes the 11 x-axis texts, numbered 1 to 11, and the top and bottom rows get the
            ' same values. Example: vFrom 20 and a span of 10 give 20, 21, ... 30. The axis-label
            ' code further down prints these texts, so this section has to run first. When
            ' CheckBox2 is unchecked, the labels keep whatever text they already held.
            For I = 0 To 10
                set_label_arry.xbScale(I + 1).Text = CStr(Math.Round(vFrom + (vETA / 10) * I, 2))
                set_label_arry.xtScale(I + 1).Text = CStr(Math.Round(vFrom + (vETA / 10) * I, 2))
            Next I

            For xu = 0 To 10
                ' Gives 11 evenly spaced y-axis values from 0 to Range. Math.Round rounds halves
                ' to even. Example: Range 5000 gives 0, 500, ... 5000, while Range 25 gives 2.5,
                ' which rounds to 2, and 7.5, which rounds to 8.
                set_label_arry.ylScale(xu + 1).Text = CStr(Math.Round(Range / 10 * (xu), 0))
                set_label_arry.yrScale(xu + 1).Text = CStr(Math.Round(Range / 10 * (xu), 0))
            Next xu

            ' The curve starts at the zoom start's own sample, x11, so nothing is drawn left of
            ' the frame.
            For n1 As Integer = x11 To x22
                ' As in the full-scan loop, the exit fires at n1 = x22 - 1, so the last segment
                ' joins samples x22 - 2 and x22 - 1.
                If x22 = n1 + 1 Then Exit For
                ' x is measured from vFrom and not from Angle(x11). The sample at the zoom start
                ' therefore sits on the left frame edge only as far as its stored angle equals
                ' vFrom.
                x1 = (Angle(n1) / ETA_Scale) - (vFrom / ETA_Scale)
                y1 = rawCPS(n1) / CPS_Scale1
                x2 = (Angle(n1 + 1) / ETA_Scale) - (vFrom / ETA_Scale)
                y2 = rawCPS(n1 + 1) / CPS_Scale1
                e.Graphics.DrawLine(drawPen1, x1 + 141, 509 - y1, x2 + 141, 509 - y2)
            Next

        End If

        '*****************  Printing Background Phase Identification Peaks Values on Graph  *****************************************

        If task_peak_search = True Then

            Dim peakIndex(1000) As Integer, samplesPerDegree As Integer
            Dim peakAngle(1000) As Single, peakSpacing(1000) As Single, peakCPS(1000) As Integer
            Dim p1, ps_ThresholdCPS, ps_ScreeningSpacing, a1, a2 As Integer
            Dim peakSample, leftEdge, rightEdge, halfHeight, xOffset, yOffset As Integer
            Dim maxIndex, fullWindows, leftoverSamples, peakCount, mergedCount, pick As Integer
            Dim mergedAngle(), mergedSpacing(), mergedWidth() As Single, mergedCPS() As Integer
            Dim labelX, labelY As Integer
            Dim labelBrush As Brush, labelPoint As PointF

            ' Both text boxes are converted with fixed factors. Example: a width of 2.5 gives
            ' windows of 25 samples, and a height of 10 gives a count threshold of 200. CInt
            ' rounds halves to even. A width that rounds to 0 makes nS / 0 infinite, or not a
            ' number when nS is also 0, and CInt then raises an overflow that goes to L0.
            ps_ScreeningSpacing = CInt(CDbl(Form1.tb_psWidth.Text) * 10)
            ps_ThresholdCPS = CInt(CDbl(Form1.tb_psHeight.Text) * 20)
            ' Int floors, so fullWindows counts only full windows and leftoverSamples holds the
            ' leftover samples. Example: nS 1501 with 25-sample windows gives fullWindows = 60 and
            ' leftoverSamples = 1.
            fullWindows = CInt(Int(nS / ps_ScreeningSpacing))
            leftoverSamples = nS - fullWindows * ps_ScreeningSpacing
            peakCount = 0

            ' Each pass keeps one candidate per window, the window's largest count. Two peaks
            ' inside the same 25-sample window therefore give only the taller one. The peak*
            ' arrays run from 0 to 1000, so more than 999 full windows index past their end, which
            ' goes to L0.
            For p1 = 1 To fullWindows
                ' The running maximum starts on the window's first sample. Example: with 25-sample
                ' windows, window 3 spans samples 51 to 75.
                maxIndex = 1 + ps_ScreeningSpacing * (p1 - 1)

                For a1 = maxIndex To ps_ScreeningSpacing * p1

                    ' The comparison is strict, so among equal counts the earliest sample in the
                    ' window is kept.
                    If (ps_CPS(maxIndex) < ps_CPS(a1)) Then
                        maxIndex = a1
                    End If

                Next

                ' Window candidates fill slots 1 to fullWindows. Their counts come from ps_CPS,
                ' the same array the search compares.
                peakAngle(p1) = ps_Angle(maxIndex)
                peakSpacing(p1) = ps_Spacing(maxIndex)
                peakCPS(p1) = ps_CPS(maxIndex)
                peakIndex(p1) = maxIndex

            Next

            ' After a VB For loop ends, its counter is one step past the limit. Here a1 =
            ' ps_ScreeningSpacing * fullWindows + 1 and p1 = fullWindows + 1; for example, with 60
            ' windows of 25 samples, a1 = 1501 and p1 = 61. The remainder scan below starts from
            ' these values. If fullWindows is 0, the window loop never runs, so p1 is 1 and a1 keeps
            ' its initial 0. The remainder's candidate takes slot p1, the last one the filter reads.
            maxIndex = a1 + 1

            ' When at least one full window ran, the upper bound leftoverSamples + a1 - 1 works
            ' out to nS. Example: nS 1510 with 25-sample windows gives fullWindows 60,
            ' leftoverSamples 10 and a1 1501, so a2 runs from 1502 to 1510 and maxIndex starts at
            ' 1502. If the range is empty, the candidate is sample a1 + 1 itself.
            For a2 = 1 + a1 To leftoverSamples + a1 - 1

                If (ps_CPS(maxIndex) < ps_CPS(a2)) Then
                    maxIndex = a2
                End If

            Next a2

            peakAngle(p1) = ps_Angle(maxIndex)
            peakSpacing(p1) = ps_Spacing(maxIndex)
            ' Unlike the window candidates, this candidate's count is read from rawCPS, while its
            ' angle and spacing come from the ps_ arrays.
            peakCPS(p1) = rawCPS(maxIndex)
            peakIndex(p1) = maxIndex
            ' This is the number of samples in one degree, which bounds the half-height walks
            ' below. Example: StepSize 0.02 gives 50 and StepSize 0.03 gives 33. A step above 2
            ' degrees gives 0, so each walk then checks only the peak sample.
            samplesPerDegree = CInt(1 / StepSize)

            ' Filters the fullWindows window candidates plus the remainder candidate in slot
            ' fullWindows + 1. Survivors are packed from slot 1 upward in the shared arrays ae,
            ' sg, ct and pW. Slots above the final peakCount keep whatever they held before.
            For p1 = 1 To fullWindows + 1
                ' The test is strict, so a candidate whose count equals the threshold exactly is
                ' dropped.
                If (peakCPS(p1) > ps_ThresholdCPS) Then
                    peakCount = peakCount + 1
                    ae(peakCount) = peakAngle(p1)
                    sg(peakCount) = peakSpacing(p1)
                    ct(peakCount) = peakCPS(p1)
                    ' pW holds the sample index only until the width calculation below overwrites
                    ' it.
                    pW(peakCount) = peakIndex(p1)
                    ' CInt rounds halves to even. Example: a count of 801 gives 400.5, which
                    ' becomes 400, while 803 gives 401.5, which becomes 402.
                    halfHeight = CInt(ct(peakCount) / 2)

                    For peakSample = 1 To nS
                        ' This is an exact Single comparison. The peak angle was copied from
                        ' ps_Angle, so it matches the first sample holding that angle. If nothing
                        ' matches, peakSample ends at nS + 1.
                        If (ae(peakCount) = ps_Angle(peakSample)) Then Exit For
                    Next peakSample

                    ' Walks left from the peak until a sample falls below half height, for at most
                    ' samplesPerDegree samples (one degree). If no sample falls below it, VB leaves
                    ' leftEdge = peakSample - samplesPerDegree - 1.
                    For leftEdge = peakSample To peakSample - samplesPerDegree Step -1
                        If (halfHeight > ps_CPS(leftEdge)) Then Exit For
                    Next leftEdge

                    ' wL and wR hold sample indexes, not angles. The width calculation turns them
                    ' into angles through ps_Angle.
                    wL(peakCount) = leftEdge

                    ' Mirror of the left walk. If no sample within one degree drops below half
                    ' height, rightEdge ends at peakSample + samplesPerDegree + 1.
                    For rightEdge = peakSample To peakSample + samplesPerDegree
                        If (halfHeight > ps_CPS(rightEdge)) Then Exit For
                    Next rightEdge
                    ' The right edge index is stored for the width calculation that follows.
                    wR(peakCount) = rightEdge
                End If

                ' This line sits outside the If, so it runs for every candidate. For a rejected
                ' candidate it recomputes the latest accepted peak's width from the same edges, so
                ' the value does not change, and before any peak is accepted it writes to slot 0.
                ' Both edges lie on samples already below half height. Taking one step off the
                ' edge-to-edge span puts the width midway between that span and the inner span of
                ' samples above half height. Example: edges at 39.90 and 40.10 with step 0.02 give
                ' 0.18.
                pW(peakCount) = ps_Angle(wR(peakCount)) - ps_Angle(wL(peakCount)) - StepSize

            Next p1


            mergedCount = 0
            ' The merged arrays run from 0 to 72, matching the 72 label slots and the 72 table
            ' rows. More than 72 merged peaks index past the end and go to L0.
            ReDim mergedAngle(72), mergedSpacing(72), mergedCPS(72), mergedWidth(72)

            ' Pairs are taken in order, and a merge jumps past the partner. Example: spacings
            ' 3.52, 3.45 and 3.40 give a merge of peaks 1 and 2, then peak 3 stands alone as the
            ' last one, so mergedCount is 2 even though 2 and 3 are also close. The comparisons
            ' read ae, sg and ct before any write-back, so earlier merges do not change later
            ' tests.
            For p1 = 1 To peakCount

                pick = p1
                ' mergedCount counts output entries, so a merged pair adds one entry.
                mergedCount = mergedCount + 1

                ' The test is signed. A pair is treated as one peak whenever the first spacing
                ' exceeds the next by less than 0.1, and also whenever the next spacing is larger.
                ' For example, 3.52 and 3.45 differ by 0.07, so they merge. The higher count wins,
                ' and on equal counts the first peak is kept. The last peak has no partner.
                If p1 < peakCount AndAlso sg(p1) - sg(p1 + 1) < 0.1 Then
                    If ct(p1) > ct(p1 + 1) Then
                        pick = pick
                    End If
                    If ct(p1 + 1) > ct(p1) Then
                        pick = pick + 1
                    End If
                    ' Changing the For counter inside the loop is allowed in VB and skips the
                    ' partner that was just merged. The upper bound peakCount was fixed when the
                    ' loop started, so the loop can end after this jump.
                    p1 = p1 + 1
                End If

                ' All four fields are taken from the same chosen peak, so a merged entry's width
                ' and spacing stay paired with its angle and count.
                mergedAngle(mergedCount) = ae(pick)
                mergedSpacing(mergedCount) = sg(pick)
                mergedCPS(mergedCount) = ct(pick)
                mergedWidth(mergedCount) = pW(pick)

            Next

            ' Writes the merged list back over the front of the module arrays. Entries above
            ' mergedCount keep their pre-merge values.
            For p1 = 1 To mergedCount
                ae(p1) = mergedAngle(p1)
                sg(p1) = mergedSpacing(p1)
                ct(p1) = mergedCPS(p1)
                pW(p1) = mergedWidth(p1)
            Next

            ' This is the count after neighbouring peaks were merged.
            pnPublic = mergedCount

            ' These two bases feed the labelX and labelY formulas below, which give the positions
            ' they produce.
            xOffset = 120 + 14
            yOffset = 54 + 14

            labelBrush = Brushes.Black
            Dim verticalFormat As New StringFormat

            ' Vertical direction makes each label read downward from labelY toward its peak.
            verticalFormat.FormatFlags = StringFormatFlags.DirectionVertical

            ' One vertical label is drawn per merged peak, in the order the windows were scanned,
            ' so labels run left to right with increasing angle.
            For p1 = 1 To mergedCount

                ' Angle and spacing are rounded to 3 decimals and width to 4, with halves to even.
                ' CStr formats with the current culture, so the decimal mark follows the system
                ' settings.
                set_label_arry.LAda(p1).Text = CStr(Math.Round(ae(p1), 3))
                set_label_arry.LAds(p1).Text = CStr(Math.Round(sg(p1), 3))
                set_label_arry.LAdc(p1).Text = CStr(ct(p1))
                set_label_arry.LAdi(p1).Text = CStr(Math.Round(pW(p1), 4))

                ' Label positions always use the full-scan scale (StartAngle, ScanRange), never
                ' the NumericUpDown range. The x offset is 134, which is 7 units left of the
                ' frame edge at 141. Example: ScanRange 60, StartAngle 10 and a peak at 40 give
                ' 550/60*30 = 275, so labelX = 409.
                labelX = CInt(xOffset + Math.Round(RectXYAxis.Width / ScanRange * (ae(p1) - StartAngle), 0))
                ' yOffset + 401 = 469, which is 40 units above the frame bottom at 509, so a label
                ' starts about 40 units above the top of its peak. Math.Round rounds halves to
                ' even. Example: ct 800 with YmaxPublic 1600 gives 200.5, which rounds to 200, so
                ' labelY = 269.
                labelY = CInt(yOffset + RectXYAxis.Height - Math.Round((RectXYAxis.Height / YmaxPublic * ct(p1)), 0))

                ' LAdi(24 + p1) is also a width slot. With at most 48 peaks, each such slot is
                ' later overwritten by peak 24 + p1's width in this loop or cleared by the loop
                ' below. LAdi therefore holds no labelY values once both loops finish.
                set_label_arry.LAdi(24 + p1).Text = CStr(labelY)

                ' this is double checking if the label will fit on screen
                If labelY < 70 Then
                    ' This branch is taken only for peaks at or very near YmaxPublic. Example:
                    ' YmaxPublic 1600 and a count of 1600 give labelY 68, so the label moves down
                    ' to 120, inside the frame, and 10 units right of its computed spot.
                    labelY = 120
                    labelX = labelX + 10
                End If

                labelPoint = New PointF(labelX, labelY)
                ' The printed text is the peak's spacing, not its angle, set in the user's
                ' graphFont and read downward from labelPoint.
                e.Graphics.DrawString(CStr(Math.Round(sg(p1), 3)), graphFont, labelBrush, labelPoint, verticalFormat)

            Next p1

            ' Clears the text of every unused slot up to 72, so labels from an earlier run with
            ' more peaks do not linger. When 72 or more peaks remain, the loop does not run.
            For p1 = mergedCount + 1 To 72
                set_label_arry.LAda(p1).Text = Nothing
                set_label_arry.LAds(p1).Text = Nothing
                set_label_arry.LAdc(p1).Text = Nothing
                set_label_arry.LAdi(p1).Text = Nothing
            Next p1

        End If


        ' The title band spans x 95 to 737 and y 43 to 68, overlapping the top of the outer border
        ' at 62. FormatMiddle centres the title in it.
        Dim RectTitleG As New RectangleF(95, 43, 642, 25) 'Graph Title Rectangle area

        ' Mid$ drops the first portraitSkip characters. A portraitSkip of 0 prints the whole
        ' title, and a value at or beyond the text length prints nothing. A negative portraitSkip
        ' makes the start less than 1, which Mid$ rejects, and that error goes to L0.
        e.Graphics.DrawString(Mid$(Form1.lTitle_P1.Text, portraitSkip + 1), Form1.lTitle_P1.Font, Brushes.Black, RectTitleG, FormatMiddle) ' Graph Title


        '**********    y-Axis left side Values   ******************
        Dim RectYlI As New RectangleF(80, 499, 58, 16)

        ' The zero label's rectangle spans y 499 to 515, centred at 507, just above the frame
        ' bottom at 509. FormatLeft right-aligns the text so it ends at x 138, 3 units left of the
        ' frame edge.
        e.Graphics.DrawString(Mid$(set_label_arry.ylScale(1).Text, portraitSkip + 1), font8, Brushes.Black, RectYlI, FormatLeft)
        For ylIndex As Integer = 1 To 9
            ' Each 16-tall rectangle is centred on a grid line. Example: ylIndex 1 gives y 460 and
            ' a centre of 468, the lowest grid line, and ylIndex 9 gives 140 and a centre of 148,
            ' the highest. Changing the 40-unit grid pitch means changing the 40 here too.
            Dim RectYlII As New RectangleF(80, 500 - ylIndex * 40, 58, 16)
            e.Graphics.DrawString(Mid$(set_label_arry.ylScale(ylIndex + 1).Text, portraitSkip + 1), font8, Brushes.Black, RectYlII, FormatLeft)
        Next

        ' The top value, label 11, spans y 105 to 121, centred at 113, near the frame top at 108.
        Dim RectYlV As New RectangleF(80, 105, 58, 16)
        e.Graphics.DrawString(Mid$(set_label_arry.ylScale(11).Text, portraitSkip + 1), font8, Brushes.Black, RectYlV, FormatLeft)


        '**********    y-Axis Right side Values    *************************

        Dim RectYrI As New RectangleF(696, 499, 58, 16)
        ' The right side mirrors the left. Its rectangles start at x 696, 5 units right of the
        ' frame edge at 691, and FormatRight sets the text flush left so it sits against the
        ' frame.
        e.Graphics.DrawString(Mid$(set_label_arry.yrScale(1).Text, portraitSkip + 1), font8, Brushes.Black, RectYrI, FormatRight)
        For yrIndex As Integer = 1 To 9
            ' Uses the same y positions as the left side, so every right-side label lines up with
            ' its left twin and the grid line between them.
            Dim RectYrII As New RectangleF(696, 500 - yrIndex * 40, 58, 16)
            e.Graphics.DrawString(Mid$(set_label_arry.yrScale(yrIndex + 1).Text, portraitSkip + 1), font8, Brushes.Black, RectYrII, FormatRight)
        Next

        Dim RectYrV As New RectangleF(696, 105, 58, 16)
        e.Graphics.DrawString(Mid$(set_label_arry.yrScale(11).Text, portraitSkip + 1), font8, Brushes.Black, RectYrV, FormatRight)


        '***********  x-Axis top side values  **********************************

        For xtIndex As Integer = 0 To 10

            Dim RectXtI As New RectangleF(110 + xtIndex * 55, 92, 58, 16)
            e.Graphics.DrawString(Mid$(set_label_arry.xtScale(xtIndex + 1).Text, portraitSkip + 1), font8, Brushes.Black, RectXtI, FormatMiddle)

        Next xtIndex


        '**********  x-Axis bottom side values  **********************************


        For xbIndex As Integer = 0 To 10

            ' The bottom row spans y 514 to 530, starting 5 units below the frame bottom at 509,
            ' with the same x centres as the top row.
            Dim RectXbI As New RectangleF(110 + xbIndex * 55, 514, 58, 16)
            e.Graphics.DrawString(Mid$(set_label_arry.xbScale(xbIndex + 1).Text, portraitSkip + 1), font8, Brushes.Black, RectXbI, FormatMiddle)

        Next xbIndex

        ' 569 - 37 gives y 532, so the axis title band spans 532 to 557, just under the bottom
        ' numbers, which end at 530.
        Dim RectX_Title As New RectangleF(95, 569 - 37, 642, 25)

        ' Unlike the other texts on the page, this title is printed whole, with no portraitSkip
        ' trimming, and in the font of its own Form1 control.
        e.Graphics.DrawString(Form1.xyTitle_P1.Text, Form1.xyTitle_P1.Font, Brushes.Black, RectX_Title, FormatMiddle)

        ' With "Yes", the footer goes below the details boxes, which end at y 1042. It spans y
        ' 1044 to 1064, with FormatLeft setting it flush right.
        If GraphDetails = "Yes" Then

            Dim RectPAKR As New RectangleF(95, 1044, 642, 20)

            e.Graphics.DrawString("www.diffraction-lab.example", font6, Brushes.Black, RectPAKR, FormatLeft)

        End If

        ' With "None", the footer sits directly under the outer border, which ends at 554, because
        ' nothing more is drawn.
        If GraphDetails = "None" Then

            Dim RectPAKR As New RectangleF(95, 556, 642, 20)

            e.Graphics.DrawString("www.diffraction-lab.example", font6, Brushes.Black, RectPAKR, FormatLeft)

        End If

        ' Only the exact text "None" ends the page here. "Yes" and any other value go on to draw
        ' the details block, but only "Yes" adds a footer.
        If GraphDetails = "None" Then Exit Sub


        ' First caption column: seven 20-unit cells from y 558 to 698 at x 95 to 200. The caption
        ' texts below are placed row by row into these cells.
        e.Graphics.DrawRectangle(Pens.Black, 95, 558, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 95, 578, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 95, 598, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 95, 618, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 95, 638, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 95, 658, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 95, 678, 105, 20)

        ' Second caption column at x 418 to 523, 4 units right of the first value column, which
        ' ends at 414.
        e.Graphics.DrawRectangle(Pens.Black, 418, 558, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 418, 578, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 418, 598, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 418, 618, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 418, 638, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 418, 658, 105, 20)
        e.Graphics.DrawRectangle(Pens.Black, 418, 678, 105, 20)

        ' First value column, 214 wide, from x 200 to 414, sharing its left edge with the first
        ' caption column's right edge.
        e.Graphics.DrawRectangle(Pens.Black, 200, 558, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 200, 578, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 200, 598, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 200, 618, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 200, 638, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 200, 658, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 200, 678, 214, 20)

        ' Second value column from x 523 to 737, ending on the outer border's right edge.
        e.Graphics.DrawRectangle(Pens.Black, 523, 558, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 523, 578, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 523, 598, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 523, 618, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 523, 638, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 523, 658, 214, 20)
        e.Graphics.DrawRectangle(Pens.Black, 523, 678, 214, 20)

        ' Three header strips 212 wide from y 702 to 722, with 3-unit gaps at 307 to 310 and 522
        ' to 525.
        e.Graphics.DrawRectangle(Pens.Black, 95, 702, 212, 20)
        e.Graphics.DrawRectangle(Pens.Black, 310, 702, 212, 20)
        e.Graphics.DrawRectangle(Pens.Black, 525, 702, 212, 20)

        ' Three table boxes from y 722 to 1042. Twenty-four rows at a 13-unit pitch starting at
        ' 725 end at 1039, inside each box.
        e.Graphics.DrawRectangle(Pens.Black, 95, 722, 212, 320)
        e.Graphics.DrawRectangle(Pens.Black, 310, 722, 212, 320)
        e.Graphics.DrawRectangle(Pens.Black, 525, 722, 212, 320)

        '------Sample Info Printing Section---------
        Dim RectAnnotationsT As New RectangleF(98, 560, 105, 20) ' Sample Input annotation Rectangle area
        ' The text boxes sit 3 units right of and 2 below their cell corners. Mid$ from
        ' portraitSkip + 1 drops the first portraitSkip characters of each text. Far alignment
        ' under right-to-left sets the text at the left of the box.
        e.Graphics.DrawString(Mid$(Form1.lSample.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT, FormatRight) ' Name of the Sample

        ' Rows step by 20 to match the cells: y 560, 580, ... 680 for rows 1 to 7. DrawString
        ' wraps text that does not fit the rectangle and clips it at the rectangle's edges, so a
        ' long caption loses its lower lines.
        Dim RectAnnotationsT2 As New RectangleF(98, 580, 105, 20) ' Date-Time annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lDateTime.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT2, FormatRight)

        Dim RectAnnotationsT1 As New RectangleF(98, 600, 105, 20) ' History File Name input annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lFileName.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT1, FormatRight)

        Dim RectAnnotationsT4 As New RectangleF(98, 620, 105, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lStartAngle.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT4, FormatRight)

        Dim RectAnnotationsT3 As New RectangleF(98, 640, 105, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lStopAngle.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT3, FormatRight)

        Dim RectAnnotationsT14 As New RectangleF(98, 660, 105, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lStepSize.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT14, FormatRight)

        Dim RectAnnotationsT15 As New RectangleF(98, 680, 105, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lStepTime.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT15, FormatRight)

        '------------------------------------------------------------------------------
        Dim RectAnnotationsT6 As New RectangleF(421, 560, 105, 20) 'annotation Rectangle area
        ' The second caption column's text sits 3 units inside its cell edge at 418, the same
        ' inset the first column uses.
        e.Graphics.DrawString(Mid$(Form1.lSource.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT6, FormatRight)

        Dim RectAnnotationsT7 As New RectangleF(421, 580, 105, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lHVmA.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT7, FormatRight)

        Dim RectAnnotationsT5 As New RectangleF(421, 600, 105, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lScanRange.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT5, FormatRight)

        Dim RectAnnotationsT13 As New RectangleF(421, 620, 105, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lTotalSteps.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT13, FormatRight)

        Dim RectAnnotationsT9 As New RectangleF(421, 640, 105, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lOperator.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT9, FormatRight)

        Dim RectAnnotationsT10 As New RectangleF(421, 660, 105, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lInCharge.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT10, FormatRight)

        Dim RectAnnotationsT11 As New RectangleF(421, 680, 105, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.lRemarks.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationsT11, FormatRight)

        '------------------------------------------------------------------------------

        Dim RectAnnotationst1b As New RectangleF(210, 560, 214, 20) 'annotation Rectangle area
        ' Value texts start at x 210, 10 units inside their cells at 200, and are set flush left
        ' by FormatRight.
        e.Graphics.DrawString(Mid$(Form1.tSample.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst1b, FormatRight)

        Dim RectAnnotationst2b As New RectangleF(210, 580, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tDateTime.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst2b, FormatRight)

        Dim RectAnnotationst3b As New RectangleF(210, 600, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tFileName.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst3b, FormatRight)

        Dim RectAnnotationst4b As New RectangleF(210, 620, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tStartAngle.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst4b, FormatRight)

        Dim RectAnnotationst13b As New RectangleF(210, 640, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tStopAngle.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst13b, FormatRight)

        Dim RectAnnotationst14b As New RectangleF(210, 660, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tStepSize.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst14b, FormatRight)

        Dim RectAnnotationst15b As New RectangleF(210, 680, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tStepTime.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst15b, FormatRight)

        '------------------------------------------------------------------------------


        Dim RectAnnotationst5b As New RectangleF(533, 560, 214, 20) 'annotation Rectangle area
        ' Second value column text starts at x 533, 10 units inside its cell at 523.
        e.Graphics.DrawString(Mid$(Form1.tSource.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst5b, FormatRight)

        Dim RectAnnotationst6b As New RectangleF(533, 580, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tHVmA.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst6b, FormatRight)

        Dim RectAnnotationst2A As New RectangleF(533, 600, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tScanRange.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst2A, FormatRight)

        Dim RectAnnotationst3A As New RectangleF(533, 620, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tTotalSteps.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst3A, FormatRight)

        Dim RectAnnotationst4A As New RectangleF(533, 640, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tOperator.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst4A, FormatRight)

        Dim RectAnnotationst8 As New RectangleF(533, 660, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tInCharge.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst8, FormatRight)

        Dim RectAnnotationst9b As New RectangleF(533, 680, 214, 20) 'annotation Rectangle area
        e.Graphics.DrawString(Mid$(Form1.tRemarks.Text, portraitSkip + 1), font9, Brushes.Black, RectAnnotationst9b, FormatRight)

        '-------------- Headers for data column starts here ------------ 

        Dim laX1 As New RectangleF(100, 704, 212, 20) ' First block Header Rectangle area
        ' A single string serves as the heading for four columns. Its spaces line up with the
        ' column boxes below only at font9's 9 pt. Moving a column means re-spacing this text.
        e.Graphics.DrawString(Mid$(" Angle    Spacing    CPS      FWHM", portraitSkip + 1), font9, Brushes.Black, laX1, FormatRight)

        ' Each header text starts 5 units inside its strip: 100, 315 and 530 against strip edges
        ' at 95, 310 and 525.
        Dim laX2 As New RectangleF(315, 704, 212, 20) ' Second block Header Rectangle area
        e.Graphics.DrawString(Mid$(" Angle    Spacing    CPS      FWHM", portraitSkip + 1), font9, Brushes.Black, laX2, FormatRight)


        Dim laX3 As New RectangleF(530, 704, 212, 20) ' Third block Header Rectangle area
        e.Graphics.DrawString(Mid$(" Angle    Spacing    CPS      FWHM", portraitSkip + 1), font9, Brushes.Black, laX3, FormatRight)

        '************  Data Angle Column starts here ********************************** 

        Dim rt1 As New RectangleF(100, 725, 45, 15) ' Angle Data Rectangle area
        ' Block 1 angle column, x 100 to 145. Rows 1 to 24 print da1 to da24, which puts entries 1
        ' to 24 of the 72 in the first box.
        e.Graphics.DrawString(Mid$(Form1.da1.Text, portraitSkip + 1), font9, Brushes.Black, rt1, FormatRight) ' Display Angle Data

        ' Rows step by 13 while each rectangle is 15 tall, so neighbouring rectangles overlap by 2
        ' units. At 9 points, font9's em size is 12.5 hundredths of an inch, just under the pitch.
        Dim rt2 As New RectangleF(100, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da2.Text, portraitSkip + 1), font9, Brushes.Black, rt2, FormatRight)

        Dim rt3 As New RectangleF(100, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da3.Text, portraitSkip + 1), font9, Brushes.Black, rt3, FormatRight)

        Dim rt4 As New RectangleF(100, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da4.Text, portraitSkip + 1), font9, Brushes.Black, rt4, FormatRight)

        Dim rt5 As New RectangleF(100, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da5.Text, portraitSkip + 1), font9, Brushes.Black, rt5, FormatRight)

        Dim rt6 As New RectangleF(100, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da6.Text, portraitSkip + 1), font9, Brushes.Black, rt6, FormatRight)

        Dim rt7 As New RectangleF(100, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da7.Text, portraitSkip + 1), font9, Brushes.Black, rt7, FormatRight)

        Dim rt8 As New RectangleF(100, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da8.Text, portraitSkip + 1), font9, Brushes.Black, rt8, FormatRight)

        Dim rt9 As New RectangleF(100, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da9.Text, portraitSkip + 1), font9, Brushes.Black, rt9, FormatRight)

        ' Row 10 sits at 725 + 13 * 9 = 842.
        Dim r01 As New RectangleF(100, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da10.Text, portraitSkip + 1), font9, Brushes.Black, r01, FormatRight)

        Dim r02 As New RectangleF(100, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da11.Text, portraitSkip + 1), font9, Brushes.Black, r02, FormatRight)

        Dim r03 As New RectangleF(100, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da12.Text, portraitSkip + 1), font9, Brushes.Black, r03, FormatRight)

        Dim r04 As New RectangleF(100, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da13.Text, portraitSkip + 1), font9, Brushes.Black, r04, FormatRight)

        Dim r05 As New RectangleF(100, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da14.Text, portraitSkip + 1), font9, Brushes.Black, r05, FormatRight)

        Dim r06 As New RectangleF(100, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da15.Text, portraitSkip + 1), font9, Brushes.Black, r06, FormatRight)

        Dim r001 As New RectangleF(100, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da16.Text, portraitSkip + 1), font9, Brushes.Black, r001, FormatRight)

        Dim r002 As New RectangleF(100, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da17.Text, portraitSkip + 1), font9, Brushes.Black, r002, FormatRight)

        Dim r003 As New RectangleF(100, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da18.Text, portraitSkip + 1), font9, Brushes.Black, r003, FormatRight)

        Dim r004 As New RectangleF(100, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da19.Text, portraitSkip + 1), font9, Brushes.Black, r004, FormatRight)

        Dim r005 As New RectangleF(100, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da20.Text, portraitSkip + 1), font9, Brushes.Black, r005, FormatRight)

        Dim r006 As New RectangleF(100, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da21.Text, portraitSkip + 1), font9, Brushes.Black, r006, FormatRight)

        Dim r0001 As New RectangleF(100, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da22.Text, portraitSkip + 1), font9, Brushes.Black, r0001, FormatRight)

        Dim r0002 As New RectangleF(100, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da23.Text, portraitSkip + 1), font9, Brushes.Black, r0002, FormatRight)

        Dim r0003 As New RectangleF(100, 725 + (13 * 23) + 0, 45, 15)
        ' Row 24 spans y 1024 to 1039, 3 units above the box bottom at 1042. A 25th row would
        ' start at 1037 and cross that edge.
        e.Graphics.DrawString(Mid$(Form1.da24.Text, portraitSkip + 1), font9, Brushes.Black, r0003, FormatRight)

        ' ******************  Data Spacing Column Starts here  ************************************************

        Dim rt11 As New RectangleF(100 + (45 * 1) + 9, 725, 45, 15) ' Spacing Data Rectangle area
        ' Spacing column at x 100 + 45 + 9 = 154, leaving a 9-unit gap after the 45-wide angle
        ' column.
        e.Graphics.DrawString(Mid$(Form1.ds1.Text, portraitSkip + 1), font9, Brushes.Black, rt11, FormatRight) ' Display Spacing Data and add to the page

        Dim rt12 As New RectangleF(100 + (45 * 1) + 9, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds2.Text, portraitSkip + 1), font9, Brushes.Black, rt12, FormatRight)

        Dim rt13 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds3.Text, portraitSkip + 1), font9, Brushes.Black, rt13, FormatRight)

        Dim rt14 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds4.Text, portraitSkip + 1), font9, Brushes.Black, rt14, FormatRight)

        Dim rt15 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds5.Text, portraitSkip + 1), font9, Brushes.Black, rt15, FormatRight)

        Dim rt16 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds6.Text, portraitSkip + 1), font9, Brushes.Black, rt16, FormatRight)

        Dim rt17 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds7.Text, portraitSkip + 1), font9, Brushes.Black, rt17, FormatRight)

        Dim rt18 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds8.Text, portraitSkip + 1), font9, Brushes.Black, rt18, FormatRight)

        Dim rt19 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds9.Text, portraitSkip + 1), font9, Brushes.Black, rt19, FormatRight)

        Dim r11 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds10.Text, portraitSkip + 1), font9, Brushes.Black, r11, FormatRight)

        Dim r12 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds11.Text, portraitSkip + 1), font9, Brushes.Black, r12, FormatRight)

        Dim r13 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds12.Text, portraitSkip + 1), font9, Brushes.Black, r13, FormatRight)

        Dim r14 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds13.Text, portraitSkip + 1), font9, Brushes.Black, r14, FormatRight)

        Dim r15 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds14.Text, portraitSkip + 1), font9, Brushes.Black, r15, FormatRight)

        Dim r16 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds15.Text, portraitSkip + 1), font9, Brushes.Black, r16, FormatRight)

        Dim r101 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds16.Text, portraitSkip + 1), font9, Brushes.Black, r101, FormatRight)

        Dim r102 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds17.Text, portraitSkip + 1), font9, Brushes.Black, r102, FormatRight)

        Dim r103 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds18.Text, portraitSkip + 1), font9, Brushes.Black, r103, FormatRight)

        Dim r104 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds19.Text, portraitSkip + 1), font9, Brushes.Black, r104, FormatRight)

        Dim r105 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds20.Text, portraitSkip + 1), font9, Brushes.Black, r105, FormatRight)

        Dim r106 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds21.Text, portraitSkip + 1), font9, Brushes.Black, r106, FormatRight)

        Dim r107 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds22.Text, portraitSkip + 1), font9, Brushes.Black, r107, FormatRight)

        Dim r108 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds23.Text, portraitSkip + 1), font9, Brushes.Black, r108, FormatRight)

        Dim r109 As New RectangleF(100 + (45 * 1) + 9, 725 + (13 * 23) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds24.Text, portraitSkip + 1), font9, Brushes.Black, r109, FormatRight)

        ' ******************  Data CPS Column Starts here  ***********************************************
        Dim rt21 As New RectangleF(100 + (45 * 2) + 18, 725, 45, 15) ' CPS Data Rectangle area
        ' CPS column at x 100 + 90 + 18 = 208, again 9 units after the spacing column, which ends
        ' at 199.
        e.Graphics.DrawString(Mid$(Form1.dc1.Text, portraitSkip + 1), font9, Brushes.Black, rt21, FormatRight) ' Display CPS Data and add to the page

        Dim rt22 As New RectangleF(100 + (45 * 2) + 18, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc2.Text, portraitSkip + 1), font9, Brushes.Black, rt22, FormatRight)

        Dim rt23 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc3.Text, portraitSkip + 1), font9, Brushes.Black, rt23, FormatRight)

        Dim rt24 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc4.Text, portraitSkip + 1), font9, Brushes.Black, rt24, FormatRight)

        Dim rt25 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc5.Text, portraitSkip + 1), font9, Brushes.Black, rt25, FormatRight)

        Dim rt26 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc6.Text, portraitSkip + 1), font9, Brushes.Black, rt26, FormatRight)

        Dim rt27 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc7.Text, portraitSkip + 1), font9, Brushes.Black, rt27, FormatRight)

        Dim rt28 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc8.Text, portraitSkip + 1), font9, Brushes.Black, rt28, FormatRight)

        Dim rt29 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc9.Text, portraitSkip + 1), font9, Brushes.Black, rt29, FormatRight)

        Dim r21 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc10.Text, portraitSkip + 1), font9, Brushes.Black, r21, FormatRight)

        Dim r22 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc11.Text, portraitSkip + 1), font9, Brushes.Black, r22, FormatRight)

        Dim r23 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc12.Text, portraitSkip + 1), font9, Brushes.Black, r23, FormatRight)

        Dim r24 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc13.Text, portraitSkip + 1), font9, Brushes.Black, r24, FormatRight)

        Dim r25 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc14.Text, portraitSkip + 1), font9, Brushes.Black, r25, FormatRight)

        Dim r26 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc15.Text, portraitSkip + 1), font9, Brushes.Black, r26, FormatRight)

        Dim r201 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc16.Text, portraitSkip + 1), font9, Brushes.Black, r201, FormatRight)

        Dim r202 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc17.Text, portraitSkip + 1), font9, Brushes.Black, r202, FormatRight)

        Dim r203 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc18.Text, portraitSkip + 1), font9, Brushes.Black, r203, FormatRight)

        Dim r204 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc19.Text, portraitSkip + 1), font9, Brushes.Black, r204, FormatRight)

        Dim r205 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc20.Text, portraitSkip + 1), font9, Brushes.Black, r205, FormatRight)

        Dim r206 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc21.Text, portraitSkip + 1), font9, Brushes.Black, r206, FormatRight)

        Dim r2001 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc22.Text, portraitSkip + 1), font9, Brushes.Black, r2001, FormatRight)

        Dim r2002 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc23.Text, portraitSkip + 1), font9, Brushes.Black, r2002, FormatRight)

        Dim r2003 As New RectangleF(100 + (45 * 2) + 18, 725 + (13 * 23) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc24.Text, portraitSkip + 1), font9, Brushes.Black, r2003, FormatRight)

        '************  Data FWHM column starts here  *************************************** 
        Dim rt41 As New RectangleF(261, 725, 45, 15) ' FWHM Data Rectangle area
        ' The FWHM column is given as a plain 261 and not by the 45 + 9 pattern, which would give
        ' 262.
        e.Graphics.DrawString(Mid$(Form1.di1.Text, portraitSkip + 1), font9, Brushes.Black, rt41, FormatRight)

        Dim rt42 As New RectangleF(261, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di2.Text, portraitSkip + 1), font9, Brushes.Black, rt42, FormatRight)

        Dim rt43 As New RectangleF(261, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di3.Text, portraitSkip + 1), font9, Brushes.Black, rt43, FormatRight)

        Dim rt44 As New RectangleF(261, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di4.Text, portraitSkip + 1), font9, Brushes.Black, rt44, FormatRight)

        Dim rt45 As New RectangleF(261, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di5.Text, portraitSkip + 1), font9, Brushes.Black, rt45, FormatRight)

        Dim rt46 As New RectangleF(261, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di6.Text, portraitSkip + 1), font9, Brushes.Black, rt46, FormatRight)

        Dim rt47 As New RectangleF(261, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di7.Text, portraitSkip + 1), font9, Brushes.Black, rt47, FormatRight)

        Dim rt48 As New RectangleF(261, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di8.Text, portraitSkip + 1), font9, Brushes.Black, rt48, FormatRight)

        Dim rt49 As New RectangleF(261, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di9.Text, portraitSkip + 1), font9, Brushes.Black, rt49, FormatRight)

        Dim r31 As New RectangleF(261, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di10.Text, portraitSkip + 1), font9, Brushes.Black, r31, FormatRight)

        Dim r32 As New RectangleF(261, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di11.Text, portraitSkip + 1), font9, Brushes.Black, r32, FormatRight)

        Dim r33 As New RectangleF(261, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di12.Text, portraitSkip + 1), font9, Brushes.Black, r33, FormatRight)

        Dim r34 As New RectangleF(261, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di13.Text, portraitSkip + 1), font9, Brushes.Black, r34, FormatRight)

        Dim r35 As New RectangleF(261, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di14.Text, portraitSkip + 1), font9, Brushes.Black, r35, FormatRight)

        Dim r36 As New RectangleF(261, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di15.Text, portraitSkip + 1), font9, Brushes.Black, r36, FormatRight)

        Dim r301 As New RectangleF(261, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di16.Text, portraitSkip + 1), font9, Brushes.Black, r301, FormatRight)

        Dim r302 As New RectangleF(261, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di17.Text, portraitSkip + 1), font9, Brushes.Black, r302, FormatRight)

        Dim r303 As New RectangleF(261, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di18.Text, portraitSkip + 1), font9, Brushes.Black, r303, FormatRight)

        Dim r304 As New RectangleF(261, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di19.Text, portraitSkip + 1), font9, Brushes.Black, r304, FormatRight)

        Dim r305 As New RectangleF(261, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di20.Text, portraitSkip + 1), font9, Brushes.Black, r305, FormatRight)

        Dim r306 As New RectangleF(261, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di21.Text, portraitSkip + 1), font9, Brushes.Black, r306, FormatRight)

        Dim r3001 As New RectangleF(261, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di22.Text, portraitSkip + 1), font9, Brushes.Black, r3001, FormatRight)

        Dim r3002 As New RectangleF(261, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di23.Text, portraitSkip + 1), font9, Brushes.Black, r3002, FormatRight)

        Dim r3003 As New RectangleF(261, 725 + (13 * 23) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di24.Text, portraitSkip + 1), font9, Brushes.Black, r3003, FormatRight)

        '*******************  Second block Angle column starts here *************************** 

        Dim rt411 As New RectangleF(290, 725, 45, 15)
        ' Block 2 prints entries 25 to 48 (da25 to da48). Its angle column starts at x 290.
        e.Graphics.DrawString(Mid$(Form1.da25.Text, portraitSkip + 1), font9, Brushes.Black, rt411, FormatRight)

        Dim rt421 As New RectangleF(290, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da26.Text, portraitSkip + 1), font9, Brushes.Black, rt421, FormatRight)

        Dim rt431 As New RectangleF(290, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da27.Text, portraitSkip + 1), font9, Brushes.Black, rt431, FormatRight)

        Dim rt441 As New RectangleF(290, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da28.Text, portraitSkip + 1), font9, Brushes.Black, rt441, FormatRight)

        Dim rt451 As New RectangleF(290, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da29.Text, portraitSkip + 1), font9, Brushes.Black, rt451, FormatRight)

        Dim rt461 As New RectangleF(290, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da30.Text, portraitSkip + 1), font9, Brushes.Black, rt461, FormatRight)

        Dim rt471 As New RectangleF(290, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da31.Text, portraitSkip + 1), font9, Brushes.Black, rt471, FormatRight)

        Dim rt481 As New RectangleF(290, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da32.Text, portraitSkip + 1), font9, Brushes.Black, rt481, FormatRight)

        Dim rt491 As New RectangleF(290, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da33.Text, portraitSkip + 1), font9, Brushes.Black, rt491, FormatRight)

        Dim r311 As New RectangleF(290, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da34.Text, portraitSkip + 1), font9, Brushes.Black, r311, FormatRight)

        Dim r321 As New RectangleF(290, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da35.Text, portraitSkip + 1), font9, Brushes.Black, r321, FormatRight)

        Dim r331 As New RectangleF(290, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da36.Text, portraitSkip + 1), font9, Brushes.Black, r331, FormatRight)

        Dim r341 As New RectangleF(290, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da37.Text, portraitSkip + 1), font9, Brushes.Black, r341, FormatRight)

        Dim r351 As New RectangleF(290, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da38.Text, portraitSkip + 1), font9, Brushes.Black, r351, FormatRight)

        Dim r361 As New RectangleF(290, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da39.Text, portraitSkip + 1), font9, Brushes.Black, r361, FormatRight)

        Dim r3011 As New RectangleF(290, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da40.Text, portraitSkip + 1), font9, Brushes.Black, r3011, FormatRight)

        Dim r3012 As New RectangleF(290, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da41.Text, portraitSkip + 1), font9, Brushes.Black, r3012, FormatRight)

        Dim r3013 As New RectangleF(290, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da42.Text, portraitSkip + 1), font9, Brushes.Black, r3013, FormatRight)

        Dim r3014 As New RectangleF(290, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da43.Text, portraitSkip + 1), font9, Brushes.Black, r3014, FormatRight)

        Dim r3015 As New RectangleF(290, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da44.Text, portraitSkip + 1), font9, Brushes.Black, r3015, FormatRight)

        Dim r3016 As New RectangleF(290, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da45.Text, portraitSkip + 1), font9, Brushes.Black, r3016, FormatRight)

        Dim r30011 As New RectangleF(290, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da46.Text, portraitSkip + 1), font9, Brushes.Black, r30011, FormatRight)

        Dim r30012 As New RectangleF(290, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da47.Text, portraitSkip + 1), font9, Brushes.Black, r30012, FormatRight)

        Dim r30013 As New RectangleF(290, 725 + (13 * 23) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da48.Text, portraitSkip + 1), font9, Brushes.Black, r30013, FormatRight)

        '*******************  Second block Spacing column starts here *************************** 

        Dim rd25 As New RectangleF(375, 725, 45, 15) ' Spacing Data Rectangle area
        ' Block 2 spacing column at x 375, 85 units after its angle column.
        e.Graphics.DrawString(Mid$(Form1.ds25.Text, portraitSkip + 1), font9, Brushes.Black, rd25, FormatRight)

        Dim rd26 As New RectangleF(375, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds26.Text, portraitSkip + 1), font9, Brushes.Black, rd26, FormatRight)

        Dim rd27 As New RectangleF(375, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds27.Text, portraitSkip + 1), font9, Brushes.Black, rd27, FormatRight)

        Dim rd28 As New RectangleF(375, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds28.Text, portraitSkip + 1), font9, Brushes.Black, rd28, FormatRight)

        Dim rd29 As New RectangleF(375, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds29.Text, portraitSkip + 1), font9, Brushes.Black, rd29, FormatRight)

        Dim rd30 As New RectangleF(375, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds30.Text, portraitSkip + 1), font9, Brushes.Black, rd30, FormatRight)

        Dim rd31 As New RectangleF(375, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds31.Text, portraitSkip + 1), font9, Brushes.Black, rd31, FormatRight)

        Dim rd32 As New RectangleF(375, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds32.Text, portraitSkip + 1), font9, Brushes.Black, rd32, FormatRight)

        Dim rd33 As New RectangleF(375, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds33.Text, portraitSkip + 1), font9, Brushes.Black, rd33, FormatRight)

        Dim rd34 As New RectangleF(375, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds34.Text, portraitSkip + 1), font9, Brushes.Black, rd34, FormatRight)

        Dim rd35 As New RectangleF(375, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds35.Text, portraitSkip + 1), font9, Brushes.Black, rd35, FormatRight)

        Dim rd36 As New RectangleF(375, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds36.Text, portraitSkip + 1), font9, Brushes.Black, rd36, FormatRight)

        Dim rd37 As New RectangleF(375, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds37.Text, portraitSkip + 1), font9, Brushes.Black, rd37, FormatRight)

        Dim rd38 As New RectangleF(375, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds38.Text, portraitSkip + 1), font9, Brushes.Black, rd38, FormatRight)

        Dim rd39 As New RectangleF(375, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds39.Text, portraitSkip + 1), font9, Brushes.Black, rd39, FormatRight)

        Dim rd40 As New RectangleF(375, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds40.Text, portraitSkip + 1), font9, Brushes.Black, rd40, FormatRight)

        Dim rd41 As New RectangleF(375, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds41.Text, portraitSkip + 1), font9, Brushes.Black, rd41, FormatRight)

        Dim rd42 As New RectangleF(375, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds42.Text, portraitSkip + 1), font9, Brushes.Black, rd42, FormatRight)

        Dim rd43 As New RectangleF(375, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds43.Text, portraitSkip + 1), font9, Brushes.Black, rd43, FormatRight)

        Dim rd44 As New RectangleF(375, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds44.Text, portraitSkip + 1), font9, Brushes.Black, rd44, FormatRight)

        Dim rd45 As New RectangleF(375, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds45.Text, portraitSkip + 1), font9, Brushes.Black, rd45, FormatRight)

        Dim rd46 As New RectangleF(375, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds46.Text, portraitSkip + 1), font9, Brushes.Black, rd46, FormatRight)

        Dim rd47 As New RectangleF(375, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds47.Text, portraitSkip + 1), font9, Brushes.Black, rd47, FormatRight)

        Dim rd48 As New RectangleF(375, 725 + (13 * 23) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds48.Text, portraitSkip + 1), font9, Brushes.Black, rd48, FormatRight)

        '**************** Second block CPS column starts here ************************************ 

        Dim rt212 As New RectangleF(437, 725, 45, 15) ' CPS Data Rectangle area
        ' Block 2 CPS column at x 437.
        e.Graphics.DrawString(Mid$(Form1.dc25.Text, portraitSkip + 1), font9, Brushes.Black, rt212, FormatRight) ' Display CPS Data and add to the page

        Dim rt222 As New RectangleF(437, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc26.Text, portraitSkip + 1), font9, Brushes.Black, rt222, FormatRight)

        Dim rt232 As New RectangleF(437, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc27.Text, portraitSkip + 1), font9, Brushes.Black, rt232, FormatRight)

        Dim rt242 As New RectangleF(437, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc28.Text, portraitSkip + 1), font9, Brushes.Black, rt242, FormatRight)

        Dim rt252 As New RectangleF(437, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc29.Text, portraitSkip + 1), font9, Brushes.Black, rt252, FormatRight)

        Dim rt262 As New RectangleF(437, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc30.Text, portraitSkip + 1), font9, Brushes.Black, rt262, FormatRight)

        Dim rt272 As New RectangleF(437, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc31.Text, portraitSkip + 1), font9, Brushes.Black, rt272, FormatRight)

        Dim rt282 As New RectangleF(437, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc32.Text, portraitSkip + 1), font9, Brushes.Black, rt282, FormatRight)

        Dim rt292 As New RectangleF(437, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc33.Text, portraitSkip + 1), font9, Brushes.Black, rt292, FormatRight)

        Dim r212 As New RectangleF(437, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc34.Text, portraitSkip + 1), font9, Brushes.Black, r212, FormatRight)

        Dim r222 As New RectangleF(437, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc35.Text, portraitSkip + 1), font9, Brushes.Black, r222, FormatRight)

        Dim r232 As New RectangleF(437, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc36.Text, portraitSkip + 1), font9, Brushes.Black, r232, FormatRight)

        Dim r242 As New RectangleF(437, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc37.Text, portraitSkip + 1), font9, Brushes.Black, r242, FormatRight)

        Dim r252 As New RectangleF(437, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc38.Text, portraitSkip + 1), font9, Brushes.Black, r252, FormatRight)

        Dim r262 As New RectangleF(437, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc39.Text, portraitSkip + 1), font9, Brushes.Black, r262, FormatRight)

        Dim r2011 As New RectangleF(437, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc40.Text, portraitSkip + 1), font9, Brushes.Black, r2011, FormatRight)

        Dim r2012 As New RectangleF(437, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc41.Text, portraitSkip + 1), font9, Brushes.Black, r2012, FormatRight)

        Dim r2013 As New RectangleF(437, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc42.Text, portraitSkip + 1), font9, Brushes.Black, r2013, FormatRight)

        Dim r2014 As New RectangleF(437, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc43.Text, portraitSkip + 1), font9, Brushes.Black, r2014, FormatRight)

        Dim r2015 As New RectangleF(437, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc44.Text, portraitSkip + 1), font9, Brushes.Black, r2015, FormatRight)

        Dim r2016 As New RectangleF(437, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc45.Text, portraitSkip + 1), font9, Brushes.Black, r2016, FormatRight)

        Dim r20011 As New RectangleF(437, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc46.Text, portraitSkip + 1), font9, Brushes.Black, r20011, FormatRight)

        Dim r20012 As New RectangleF(437, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc47.Text, portraitSkip + 1), font9, Brushes.Black, r20012, FormatRight)

        Dim r20013 As New RectangleF(437, 725 + (13 * 23) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc48.Text, portraitSkip + 1), font9, Brushes.Black, r20013, FormatRight)

        '***************** Second block FWHM column starts here ************************************************ 
        Dim rt412 As New RectangleF(491, 725, 45, 15)
        ' Block 2 FWHM column at x 491, printing di25 to di48.
        e.Graphics.DrawString(Mid$(Form1.di25.Text, portraitSkip + 1), font9, Brushes.Black, rt412, FormatRight)

        Dim rt422 As New RectangleF(491, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di26.Text, portraitSkip + 1), font9, Brushes.Black, rt422, FormatRight)

        Dim rt432 As New RectangleF(491, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di27.Text, portraitSkip + 1), font9, Brushes.Black, rt432, FormatRight)

        Dim rt442 As New RectangleF(491, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di28.Text, portraitSkip + 1), font9, Brushes.Black, rt442, FormatRight)

        Dim rt452 As New RectangleF(491, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di29.Text, portraitSkip + 1), font9, Brushes.Black, rt452, FormatRight)

        Dim rt462 As New RectangleF(491, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di30.Text, portraitSkip + 1), font9, Brushes.Black, rt462, FormatRight)

        Dim rt472 As New RectangleF(491, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di31.Text, portraitSkip + 1), font9, Brushes.Black, rt472, FormatRight)

        Dim rt482 As New RectangleF(491, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di32.Text, portraitSkip + 1), font9, Brushes.Black, rt482, FormatRight)

        Dim rt492 As New RectangleF(491, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di33.Text, portraitSkip + 1), font9, Brushes.Black, rt492, FormatRight)

        Dim r312 As New RectangleF(491, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di34.Text, portraitSkip + 1), font9, Brushes.Black, r312, FormatRight)

        Dim r322 As New RectangleF(491, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di35.Text, portraitSkip + 1), font9, Brushes.Black, r322, FormatRight)

        Dim r332 As New RectangleF(491, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di36.Text, portraitSkip + 1), font9, Brushes.Black, r332, FormatRight)

        Dim r342 As New RectangleF(491, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di37.Text, portraitSkip + 1), font9, Brushes.Black, r342, FormatRight)

        Dim r352 As New RectangleF(491, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di38.Text, portraitSkip + 1), font9, Brushes.Black, r352, FormatRight)

        Dim r362 As New RectangleF(491, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di39.Text, portraitSkip + 1), font9, Brushes.Black, r362, FormatRight)

        Dim r3111 As New RectangleF(491, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di40.Text, portraitSkip + 1), font9, Brushes.Black, r3111, FormatRight)

        Dim r3121 As New RectangleF(491, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di41.Text, portraitSkip + 1), font9, Brushes.Black, r3121, FormatRight)

        Dim r3131 As New RectangleF(491, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di42.Text, portraitSkip + 1), font9, Brushes.Black, r3131, FormatRight)

        Dim r3141 As New RectangleF(491, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di43.Text, portraitSkip + 1), font9, Brushes.Black, r3141, FormatRight)

        Dim r3151 As New RectangleF(491, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di44.Text, portraitSkip + 1), font9, Brushes.Black, r3151, FormatRight)

        Dim r3161 As New RectangleF(491, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di45.Text, portraitSkip + 1), font9, Brushes.Black, r3161, FormatRight)

        Dim r30111 As New RectangleF(491, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di46.Text, portraitSkip + 1), font9, Brushes.Black, r30111, FormatRight)

        Dim r30121 As New RectangleF(491, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di47.Text, portraitSkip + 1), font9, Brushes.Black, r30121, FormatRight)

        Dim r30131 As New RectangleF(491, 725 + (13 * 23) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di48.Text, portraitSkip + 1), font9, Brushes.Black, r30131, FormatRight)

        ' ********  Third block Angle column starts here  ******************************************

        Dim rt213 As New RectangleF(530, 725, 45, 15)
        ' Block 3 prints entries 49 to 72 (da49 to da72), the last of the 72 slots the peak search
        ' fills or clears. Its angle column starts at x 530.
        e.Graphics.DrawString(Mid$(Form1.da49.Text, portraitSkip + 1), font9, Brushes.Black, rt213, FormatRight)

        Dim rt223 As New RectangleF(530, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da50.Text, portraitSkip + 1), font9, Brushes.Black, rt223, FormatRight)

        Dim rt233 As New RectangleF(530, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da51.Text, portraitSkip + 1), font9, Brushes.Black, rt233, FormatRight)

        Dim rt243 As New RectangleF(530, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da52.Text, portraitSkip + 1), font9, Brushes.Black, rt243, FormatRight)

        Dim rt253 As New RectangleF(530, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da53.Text, portraitSkip + 1), font9, Brushes.Black, rt253, FormatRight)

        Dim rt263 As New RectangleF(530, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da54.Text, portraitSkip + 1), font9, Brushes.Black, rt263, FormatRight)

        Dim rt273 As New RectangleF(530, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da55.Text, portraitSkip + 1), font9, Brushes.Black, rt273, FormatRight)

        Dim rt283 As New RectangleF(530, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da56.Text, portraitSkip + 1), font9, Brushes.Black, rt283, FormatRight)

        Dim rt293 As New RectangleF(530, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da57.Text, portraitSkip + 1), font9, Brushes.Black, rt293, FormatRight)

        Dim r213 As New RectangleF(530, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da58.Text, portraitSkip + 1), font9, Brushes.Black, r213, FormatRight)

        Dim r223 As New RectangleF(530, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da59.Text, portraitSkip + 1), font9, Brushes.Black, r223, FormatRight)

        Dim r233 As New RectangleF(530, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da60.Text, portraitSkip + 1), font9, Brushes.Black, r233, FormatRight)

        Dim r243 As New RectangleF(530, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da61.Text, portraitSkip + 1), font9, Brushes.Black, r243, FormatRight)

        Dim r253 As New RectangleF(530, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da62.Text, portraitSkip + 1), font9, Brushes.Black, r253, FormatRight)

        Dim r263 As New RectangleF(530, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da63.Text, portraitSkip + 1), font9, Brushes.Black, r263, FormatRight)

        Dim r2114 As New RectangleF(530, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da64.Text, portraitSkip + 1), font9, Brushes.Black, r2114, FormatRight)

        Dim r2214 As New RectangleF(530, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da65.Text, portraitSkip + 1), font9, Brushes.Black, r2214, FormatRight)

        Dim r2314 As New RectangleF(530, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da66.Text, portraitSkip + 1), font9, Brushes.Black, r2314, FormatRight)

        Dim r24114 As New RectangleF(530, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da67.Text, portraitSkip + 1), font9, Brushes.Black, r24114, FormatRight)

        Dim r25114 As New RectangleF(530, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da68.Text, portraitSkip + 1), font9, Brushes.Black, r25114, FormatRight)

        Dim r26114 As New RectangleF(530, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da69.Text, portraitSkip + 1), font9, Brushes.Black, r26114, FormatRight)

        Dim r243114 As New RectangleF(530, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da70.Text, portraitSkip + 1), font9, Brushes.Black, r243114, FormatRight)

        Dim r253114 As New RectangleF(530, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da71.Text, portraitSkip + 1), font9, Brushes.Black, r253114, FormatRight)

        Dim r263114 As New RectangleF(530, 725 + (13 * 23) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.da72.Text, portraitSkip + 1), font9, Brushes.Black, r263114, FormatRight)

        ' ********  Third block Spacing column starts here  ******************************************
        Dim rt412c As New RectangleF(590, 725, 45, 15)
        ' Block 3 spacing column at x 590, 60 units after its angle column.
        e.Graphics.DrawString(Mid$(Form1.ds49.Text, portraitSkip + 1), font9, Brushes.Black, rt412c, FormatRight) 'ds49

        Dim rt422c As New RectangleF(590, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds50.Text, portraitSkip + 1), font9, Brushes.Black, rt422c, FormatRight)

        Dim rt432c As New RectangleF(590, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds51.Text, portraitSkip + 1), font9, Brushes.Black, rt432c, FormatRight)

        Dim rt442c As New RectangleF(590, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds52.Text, portraitSkip + 1), font9, Brushes.Black, rt442c, FormatRight)

        Dim rt452c As New RectangleF(590, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds53.Text, portraitSkip + 1), font9, Brushes.Black, rt452c, FormatRight)

        Dim rt462c As New RectangleF(590, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds54.Text, portraitSkip + 1), font9, Brushes.Black, rt462c, FormatRight)

        Dim rt472c As New RectangleF(590, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds55.Text, portraitSkip + 1), font9, Brushes.Black, rt472c, FormatRight)

        Dim rt482c As New RectangleF(590, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds56.Text, portraitSkip + 1), font9, Brushes.Black, rt482c, FormatRight)

        Dim rt492c As New RectangleF(590, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds57.Text, portraitSkip + 1), font9, Brushes.Black, rt492c, FormatRight)

        Dim r312c As New RectangleF(590, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds58.Text, portraitSkip + 1), font9, Brushes.Black, r312c, FormatRight)

        Dim r322c As New RectangleF(590, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds59.Text, portraitSkip + 1), font9, Brushes.Black, r322c, FormatRight)

        Dim r332c As New RectangleF(590, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds60.Text, portraitSkip + 1), font9, Brushes.Black, r332c, FormatRight)

        Dim r342c As New RectangleF(590, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds61.Text, portraitSkip + 1), font9, Brushes.Black, r342c, FormatRight)

        Dim r352c As New RectangleF(590, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds62.Text, portraitSkip + 1), font9, Brushes.Black, r352c, FormatRight)

        Dim r362c As New RectangleF(590, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds63.Text, portraitSkip + 1), font9, Brushes.Black, r362c, FormatRight)

        Dim r3111c As New RectangleF(590, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds64.Text, portraitSkip + 1), font9, Brushes.Black, r3111c, FormatRight)

        Dim r3121c As New RectangleF(590, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds65.Text, portraitSkip + 1), font9, Brushes.Black, r3121c, FormatRight)

        Dim r3131c As New RectangleF(590, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds66.Text, portraitSkip + 1), font9, Brushes.Black, r3131c, FormatRight)

        Dim r3141c As New RectangleF(590, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds67.Text, portraitSkip + 1), font9, Brushes.Black, r3141c, FormatRight)

        Dim r3151c As New RectangleF(590, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds68.Text, portraitSkip + 1), font9, Brushes.Black, r3151c, FormatRight)

        Dim r3161c As New RectangleF(590, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds69.Text, portraitSkip + 1), font9, Brushes.Black, r3161c, FormatRight)

        Dim r30111c As New RectangleF(590, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds70.Text, portraitSkip + 1), font9, Brushes.Black, r30111c, FormatRight)

        Dim r30121c As New RectangleF(590, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds71.Text, portraitSkip + 1), font9, Brushes.Black, r30121c, FormatRight)

        Dim r30131c As New RectangleF(590, 725 + (13 * 23) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.ds72.Text, portraitSkip + 1), font9, Brushes.Black, r30131c, FormatRight)

        '***** Third block CPS column starts here ************
        Dim rt412cc As New RectangleF(652, 725, 45, 15)
        ' Block 3 CPS column at x 652.
        e.Graphics.DrawString(Mid$(Form1.dc49.Text, portraitSkip + 1), font9, Brushes.Black, rt412cc, FormatRight)

        Dim rt422cc As New RectangleF(652, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc50.Text, portraitSkip + 1), font9, Brushes.Black, rt422cc, FormatRight)

        Dim rt432cc As New RectangleF(652, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc51.Text, portraitSkip + 1), font9, Brushes.Black, rt432cc, FormatRight)

        Dim rt442cc As New RectangleF(652, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc52.Text, portraitSkip + 1), font9, Brushes.Black, rt442cc, FormatRight)

        Dim rt452cc As New RectangleF(652, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc53.Text, portraitSkip + 1), font9, Brushes.Black, rt452cc, FormatRight)

        Dim rt462cc As New RectangleF(652, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc54.Text, portraitSkip + 1), font9, Brushes.Black, rt462cc, FormatRight)

        Dim rt472cc As New RectangleF(652, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc55.Text, portraitSkip + 1), font9, Brushes.Black, rt472cc, FormatRight)

        Dim rt482cc As New RectangleF(652, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc56.Text, portraitSkip + 1), font9, Brushes.Black, rt482cc, FormatRight)

        Dim rt492cc As New RectangleF(652, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc57.Text, portraitSkip + 1), font9, Brushes.Black, rt492cc, FormatRight)

        Dim r312cc As New RectangleF(652, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc58.Text, portraitSkip + 1), font9, Brushes.Black, r312cc, FormatRight)

        Dim r322cc As New RectangleF(652, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc59.Text, portraitSkip + 1), font9, Brushes.Black, r322cc, FormatRight)

        Dim r332cc As New RectangleF(652, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc60.Text, portraitSkip + 1), font9, Brushes.Black, r332cc, FormatRight)

        Dim r342cc As New RectangleF(652, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc61.Text, portraitSkip + 1), font9, Brushes.Black, r342cc, FormatRight)

        Dim r352cc As New RectangleF(652, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc62.Text, portraitSkip + 1), font9, Brushes.Black, r352cc, FormatRight)

        Dim r362cc As New RectangleF(652, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc63.Text, portraitSkip + 1), font9, Brushes.Black, r362cc, FormatRight)

        Dim r3111cc As New RectangleF(652, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc64.Text, portraitSkip + 1), font9, Brushes.Black, r3111cc, FormatRight)

        Dim r3121cc As New RectangleF(652, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc65.Text, portraitSkip + 1), font9, Brushes.Black, r3121cc, FormatRight)

        Dim r3131cc As New RectangleF(652, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc66.Text, portraitSkip + 1), font9, Brushes.Black, r3131cc, FormatRight)

        Dim r3141cc As New RectangleF(652, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc67.Text, portraitSkip + 1), font9, Brushes.Black, r3141cc, FormatRight)

        Dim r3151cc As New RectangleF(652, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc68.Text, portraitSkip + 1), font9, Brushes.Black, r3151cc, FormatRight)

        Dim r3161cc As New RectangleF(652, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc69.Text, portraitSkip + 1), font9, Brushes.Black, r3161cc, FormatRight)

        Dim r30111cc As New RectangleF(652, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc70.Text, portraitSkip + 1), font9, Brushes.Black, r30111cc, FormatRight)

        Dim r30121cc As New RectangleF(652, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc71.Text, portraitSkip + 1), font9, Brushes.Black, r30121cc, FormatRight)

        Dim r30131cc As New RectangleF(652, 725 + (13 * 23) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.dc72.Text, portraitSkip + 1), font9, Brushes.Black, r30131cc, FormatRight)

        '******  Third block FWHM column starts here  *******************************
        Dim rt412ccI As New RectangleF(706, 725, 45, 15)
        ' Block 3 FWHM column at x 706, printing di49 to di72 and closing the last table row set.
        e.Graphics.DrawString(Mid$(Form1.di49.Text, portraitSkip + 1), font9, Brushes.Black, rt412ccI, FormatRight)

        Dim rt422ccI As New RectangleF(706, 725 + 13, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di50.Text, portraitSkip + 1), font9, Brushes.Black, rt422ccI, FormatRight)

        Dim rt432ccI As New RectangleF(706, 725 + (13 * 2) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di51.Text, portraitSkip + 1), font9, Brushes.Black, rt432ccI, FormatRight)

        Dim rt442ccI As New RectangleF(706, 725 + (13 * 3) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di52.Text, portraitSkip + 1), font9, Brushes.Black, rt442ccI, FormatRight)

        Dim rt452ccI As New RectangleF(706, 725 + (13 * 4) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di53.Text, portraitSkip + 1), font9, Brushes.Black, rt452ccI, FormatRight)

        Dim rt462ccI As New RectangleF(706, 725 + (13 * 5) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di54.Text, portraitSkip + 1), font9, Brushes.Black, rt462ccI, FormatRight)

        Dim rt472ccI As New RectangleF(706, 725 + (13 * 6) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di55.Text, portraitSkip + 1), font9, Brushes.Black, rt472ccI, FormatRight)

        Dim rt482ccI As New RectangleF(706, 725 + (13 * 7) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di56.Text, portraitSkip + 1), font9, Brushes.Black, rt482ccI, FormatRight)

        Dim rt492ccI As New RectangleF(706, 725 + (13 * 8) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di57.Text, portraitSkip + 1), font9, Brushes.Black, rt492ccI, FormatRight)

        Dim r312ccI As New RectangleF(706, 725 + (13 * 9) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di58.Text, portraitSkip + 1), font9, Brushes.Black, r312ccI, FormatRight)

        Dim r322ccI As New RectangleF(706, 725 + (13 * 10) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di59.Text, portraitSkip + 1), font9, Brushes.Black, r322ccI, FormatRight)

        Dim r332ccI As New RectangleF(706, 725 + (13 * 11) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di60.Text, portraitSkip + 1), font9, Brushes.Black, r332ccI, FormatRight)

        Dim r342ccI As New RectangleF(706, 725 + (13 * 12) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di61.Text, portraitSkip + 1), font9, Brushes.Black, r342ccI, FormatRight)

        Dim r352ccI As New RectangleF(706, 725 + (13 * 13) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di62.Text, portraitSkip + 1), font9, Brushes.Black, r352ccI, FormatRight)

        Dim r362ccI As New RectangleF(706, 725 + (13 * 14) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di63.Text, portraitSkip + 1), font9, Brushes.Black, r362ccI, FormatRight)

        Dim r3111ccI As New RectangleF(706, 725 + (13 * 15) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di64.Text, portraitSkip + 1), font9, Brushes.Black, r3111ccI, FormatRight)

        Dim r3121ccI As New RectangleF(706, 725 + (13 * 16) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di65.Text, portraitSkip + 1), font9, Brushes.Black, r3121ccI, FormatRight)

        Dim r3131ccI As New RectangleF(706, 725 + (13 * 17) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di66.Text, portraitSkip + 1), font9, Brushes.Black, r3131ccI, FormatRight)

        Dim r3141ccI As New RectangleF(706, 725 + (13 * 18) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di67.Text, portraitSkip + 1), font9, Brushes.Black, r3141ccI, FormatRight)

        Dim r3151ccI As New RectangleF(706, 725 + (13 * 19) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di68.Text, portraitSkip + 1), font9, Brushes.Black, r3151ccI, FormatRight)

        Dim r3161ccI As New RectangleF(706, 725 + (13 * 20) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di69.Text, portraitSkip + 1), font9, Brushes.Black, r3161ccI, FormatRight)

        Dim r30111ccI As New RectangleF(706, 725 + (13 * 21) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di70.Text, portraitSkip + 1), font9, Brushes.Black, r30111ccI, FormatRight)

        Dim r30121ccI As New RectangleF(706, 725 + (13 * 22) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di71.Text, portraitSkip + 1), font9, Brushes.Black, r30121ccI, FormatRight)

        Dim r30131ccI As New RectangleF(706, 725 + (13 * 23) + 0, 45, 15)
        e.Graphics.DrawString(Mid$(Form1.di72.Text, portraitSkip + 1), font9, Brushes.Black, r30131ccI, FormatRight)

        ' Keeps the normal path from falling into L0, which would otherwise show an error box with
        ' an empty description after every page.
        Exit Sub

' Reached only through On Error. The page is printed with whatever was drawn before the error,
' and the error is shown.
L0:
        ' MsgBox is modal, so the handler, and with it the print job, waits until the dialog is
        ' closed. The error is not raised again, so printing finishes as an ordinary single page.
        MsgBox(Err.Description, MsgBoxStyle.Critical, Form1.Text)
    End Sub


End Module
