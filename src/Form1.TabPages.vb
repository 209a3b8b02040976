' Plots a scan of counts against angle into PictureBox1, finds and labels its peaks, and handles
' the buttons, menus and boxes that steer the plot and the source wavelengths. PeakSearch_Click
' draws the trace into a bitmap, fills the ps_ arrays from Angle, dSpacing and rawCPS, and sets
' task_peak_search. After that, each repaint of PictureBox1 runs PictureBox1_Paint to search,
' merge and label peaks. The results go to the shared arrays ae, sg, ct and pW, the label controls
' LAda, LAds, LAdc and LAdi, and pnPublic. pSearchCounter, switched by the menu items, decides
' whether labels carry text, and the wavelength boxes feed lambda_alpha1, which the spacing
' calculation reads.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each repaint while task_peak_search is set. It splits the ps_ samples into windows
    ''' of ny samples and takes the highest count in each window and in the remainder. It keeps
    ''' those above nx, measures each kept peak's width at half height, merges close pairs and draws
    ''' their d-spacings as vertical labels.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim leftoverSamples, fullWindows As Integer
        Dim Font_Sty As Integer
        If (task_peak_search = True) Then
            Dim peakSample, edgeSample, halfHeight As Integer
            Dim i, n, pK, pN, pM, ix As Integer
            Dim peakCount, itemp, maxIndex, nx, ny As Integer
            Dim Peak_Label_Color As Brush
            peakCount = 0
            ' Scratch slots count from 1, one per full window plus one for the remainder; slot 0
            ' is not used.
            Dim peakAngle(1000) As Single
            Dim peakCPS(1000) As Integer
            Dim peakSpacing(1000) As Single
            Dim peakIndex(1000) As Integer
            ' Black is the default, so colour text that matches no name below keeps black labels.
            Peak_Label_Color = New SolidBrush(Color.Black)
            If (ComboBox4.Text = "Beige") Then Peak_Label_Color = New SolidBrush(Color.Beige)
            If (ComboBox4.Text = "Black") Then Peak_Label_Color = New SolidBrush(Color.Black)
            If (ComboBox4.Text = "Blue") Then Peak_Label_Color = New SolidBrush(Color.Blue)
            If (ComboBox4.Text = "DarkBlue") Then Peak_Label_Color = New SolidBrush(Color.DarkBlue)
            If (ComboBox4.Text = "DarkOrange") Then Peak_Label_Color = New SolidBrush(Color.DarkOrange)
            If (ComboBox4.Text = "DarkRed") Then Peak_Label_Color = New SolidBrush(Color.DarkRed)
            If (ComboBox4.Text = "Gold") Then Peak_Label_Color = New SolidBrush(Color.Gold)
            If (ComboBox4.Text = "Goldenrod") Then Peak_Label_Color = New SolidBrush(Color.Goldenrod)
            If (ComboBox4.Text = "Green") Then Peak_Label_Color = New SolidBrush(Color.Green)
            If (ComboBox4.Text = "GreenYellow") Then Peak_Label_Color = New SolidBrush(Color.GreenYellow)
            If (ComboBox4.Text = "Khaki") Then Peak_Label_Color = New SolidBrush(Color.Khaki)
            If (ComboBox4.Text = "LawnGreen") Then Peak_Label_Color = New SolidBrush(Color.LawnGreen)
            If (ComboBox4.Text = "Lime") Then Peak_Label_Color = New SolidBrush(Color.Lime)
            If (ComboBox4.Text = "Maroon") Then Peak_Label_Color = New SolidBrush(Color.Maroon)
            If (ComboBox4.Text = "MediumBlue") Then Peak_Label_Color = New SolidBrush(Color.MediumBlue)
            If (ComboBox4.Text = "MidnightBlue") Then Peak_Label_Color = New SolidBrush(Color.MidnightBlue)
            If (ComboBox4.Text = "Navy") Then Peak_Label_Color = New SolidBrush(Color.Navy)
            If (ComboBox4.Text = "RoyalBlue") Then Peak_Label_Color = New SolidBrush(Color.RoyalBlue)
            If (ComboBox4.Text = "OrangeRed") Then Peak_Label_Color = New SolidBrush(Color.OrangeRed)
            If (ComboBox4.Text = "Red") Then Peak_Label_Color = New SolidBrush(Color.Red)
            If (ComboBox4.Text = "Yellow") Then Peak_Label_Color = New SolidBrush(Color.Yellow)
            If (ComboBox4.Text = "YellowGreen") Then Peak_Label_Color = New SolidBrush(Color.YellowGreen)
            If (ComboBox4.Text = "White") Then Peak_Label_Color = New SolidBrush(Color.White)
            Dim verticalFormat As New StringFormat()
            'get the font of our text.
            If (ComboBox3.Text = "Regular") Then Font_Sty = 0
            If (ComboBox3.Text = "Italic") Then Font_Sty = 2
            If (ComboBox3.Text = "Bold") Then Font_Sty = 1
            Dim f As New Font(ComboBox1.Text, ComboBox2.Text, CType(Font_Sty, FontStyle), GraphicsUnit.Point)
            verticalFormat.FormatFlags = StringFormatFlags.DirectionVertical
            'delta set threshold level ...
            ny = tb_psWidth.Text * 10
            nx = tb_psHeight.Text * 20
            ' Example: nS = 1025 and ny = 50 give 20 full windows and 25 leftover samples.
            fullWindows = Int(nS / ny)
            leftoverSamples = nS - fullWindows * ny
            Dim pdIndex(72) As Integer
            'searching every angle interval for the peak, store index of peak
            'at pk integer array of size 72...
            For pN = 1 To fullWindows
                ' Window pN covers samples ny*(pN-1)+1 to ny*pN. The strict less-than keeps the
                ' first sample on a tie.
                maxIndex = 1 + ny * (pN - 1)
                For pK = maxIndex To ny * pN
                    If (ps_CPS(maxIndex) < ps_CPS(pK)) Then maxIndex = pK
                Next pK
                ' From its first execution onward, a runtime error later in this sub jumps to
                ' ErrorHandler, which shows a message and ends this paint.
                On Error GoTo ErrorHandler
                peakAngle(pN) = ps_Angle(maxIndex)
                peakSpacing(pN) = ps_Spacing(maxIndex)
                peakCPS(pN) = ps_CPS(maxIndex)
                peakIndex(pN) = maxIndex
                'searching last bin region...
            Next pN
            ' After the loop above, pN holds fullWindows + 1 and pK holds ny * fullWindows + 1,
            ' because a VB For loop leaves its variable one step past the end. The remainder scan is
            ' indexed from these values, and its peak takes slot fullWindows + 1, the last one read
            ' below.
            maxIndex = 1 + pK
            ' With the example above, pK is 1001, so this scan covers samples 1002 to 1025 and its
            ' peak goes to slot 21.
            For pM = (1 + pK) To (leftoverSamples + pK - 1)
                If (ps_CPS(maxIndex) < ps_CPS(pM)) Then maxIndex = pM
            Next pM
            peakAngle(pN) = ps_Angle(maxIndex)
            peakSpacing(pN) = ps_Spacing(maxIndex)
            ' The counts come from rawCPS, which PeakSearch_Click copied into ps_CPS, so they
            ' agree with the window results.
            peakCPS(pN) = rawCPS(maxIndex)
            peakIndex(pN) = maxIndex
            'end of searching for peak search algorithm...
            n = 1 / StepSize
            For ix = 1 To (fullWindows + 1)
                ' Only window peaks above nx are kept. They are packed from slot 1 in window
                ' order, so kept peaks stay in rising sample order.
                If (peakCPS(ix) > nx) Then
                    peakCount = peakCount + 1
                    itemp = ix
                    ae(peakCount) = peakAngle(ix)
                    sg(peakCount) = peakSpacing(ix)
                    ct(peakCount) = peakCPS(ix)
                    pW(peakCount) = peakIndex(ix)
                    ' halfHeight is half the peak counts, rounded to Integer: 901 counts give 450,
                    ' because VB rounds halves to even.
                    halfHeight = ct(peakCount) / 2

                    ' Finds the first sample at exactly the peak angle. Because that angle came
                    ' from ps_Angle, the match is the peak sample itself unless an earlier sample
                    ' has the same angle.
                    For peakSample = 1 To nS
                        If (ae(peakCount) = ps_Angle(peakSample)) Then Exit For
                    Next peakSample
                    'searching algorithm to find width of the FWHM peak...
                    For edgeSample = peakSample To peakSample - n Step -1
                        If (halfHeight > ps_CPS(edgeSample)) Then Exit For
                    Next edgeSample
                    wL(peakCount) = edgeSample
                    ' The same walk to the right, ending at peakSample + n + 1 if counts never
                    ' drop below halfHeight.
                    For edgeSample = peakSample To peakSample + n
                        If (halfHeight > ps_CPS(edgeSample)) Then Exit For
                    Next edgeSample
                    wR(peakCount) = edgeSample
                End If
                'calculate width sigma L&R  of the peak...
                pW(peakCount) = (ps_Angle(wR(peakCount)) - ps_Angle(wL(peakCount))) - StepSize
            Next ix
            'drop all close spacing peaks.....
            Dim mergedCount As Integer = 0
            Dim pick As Integer
            ' Holds at most 72 merged peaks, matching the 72 label slots filled below.
            Dim mergedAngle(72), mergedSpacing(72) As Single, mergedCPS(72) As Integer, mergedWidth(72) As Single
            For i = 1 To peakCount
                pick = i
                ' inc place holder every time ....
                mergedCount = mergedCount + 1
                ' Neighbouring peaks whose d-spacings differ by less than 0.1 merge into one,
                ' keeping the higher counts; on equal counts the first is kept. Raising i skips
                ' the partner, so merging is pairwise only: in a run of three close peaks, the
                ' third is compared with the fourth. The last peak has no partner.
                If (i < peakCount AndAlso Math.Abs(sg(i) - sg(i + 1)) < 0.1) Then
                    If (ct(i) > ct(i + 1)) Then pick = pick
                    If (ct(i + 1) > ct(i)) Then pick = pick + 1
                    i = i + 1 ' fast forward...
                End If
                ' pick is i, or i + 1 when the partner has higher counts. Example: spacings 3.21,
                ' 3.15 and 2.50 with counts 400, 900 and 300 merge to 3.15 (900) and 2.50 (300),
                ' giving a mergedCount of 2.
                mergedAngle(mergedCount) = ae(pick)
                mergedSpacing(mergedCount) = sg(pick)
                mergedCPS(mergedCount) = ct(pick)
                mergedWidth(mergedCount) = pW(pick)
            Next i
            ' This writes the merged list back over positions 1 to mergedCount; entries above
            ' mergedCount keep their earlier values.
            For i = 1 To mergedCount
                ae(i) = mergedAngle(i)
                sg(i) = mergedSpacing(i)
                ct(i) = mergedCPS(i)
                pW(i) = mergedWidth(i)
            Next i
            ' pnPublic publishes the merged peak count for other code.
            pnPublic = mergedCount
            n = 1
            ' bsum is a fixed pixel shift applied to every label's x position.
            Dim bsum As Integer = -8
            'Set every first position x..., where i, is changing
            For itemp = 1 To mergedCount
                ' The four label columns show angle, spacing, counts and width for each merged
                ' peak.
                LAda(itemp).Text = Math.Round(ae(itemp), 3)
                LAds(itemp).Text = Math.Round(sg(itemp), 3)
                LAdc(itemp).Text = ct(itemp)
                LAdi(itemp).Text = Math.Round(pW(itemp), 4)

                'convert peak point value to graph spectral value
                nX = bsum + Math.Round((1 / ScanRange) * (ae(itemp) - StartAngle) * PictureBox1.Width, 0)
                ' ny is reused for the label's pixel y, measured from the top with a 35-pixel
                ' bottom margin: height 400, YmaxPublic 1000 and 500 counts give 400 - 35 - 200 =
                ' 165.
                ny = PictureBox1.Height - 35 - _
                            Math.Round((1 / YmaxPublic) * ct(itemp) * PictureBox1.Height, 0)

                LAdi(24 + itemp).Text = CStr(ny)
                ' A tall peak would put its label above y = 10, so the label is pinned there and
                ' moved 10 pixels right.
                If (ny < 10) Then
                    ny = 10
                    nX = nX + 10
                End If
                Dim pointStart As New PointF(nX, ny)
                ' pSearchCounter 0 draws a blank, so labels vanish while the search results stay.
                ' A value of 1 draws the spacing to three places, with the leading space that Str
                ' gives positive numbers.
                If (pSearchCounter = 0) Then
                    e.Graphics.DrawString(" ", f, Peak_Label_Color, pointStart, verticalFormat)
                End If
                If (pSearchCounter = 1) Then
                    e.Graphics.DrawString(Str(Math.Round((sg(itemp)), 3)), f, Peak_Label_Color, pointStart, verticalFormat)
                End If
            Next itemp
            'fill expired array slots with null......
            For itemp = (mergedCount + 1) To 72
                LAda(itemp).Text = Nothing
                LAds(itemp).Text = Nothing
                LAdc(itemp).Text = Nothing
                LAdi(itemp).Text = Nothing
            Next itemp
        End If
        ' Keeps the normal path from falling into ErrorHandler.
        Exit Sub
ErrorHandler:
        MsgBox("Error! Index was outside the bounds of the array...   ", MsgBoxStyle.Critical, Title)
    End Sub

    ''' <summary>
    ''' Starts a peak search: it recomputes spacings, redraws the trace into a new bitmap, then arms
    ''' PictureBox1_Paint by filling the ps_ arrays and setting task_peak_search.
    ''' </summary>
    Private Sub PeakSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PeakSearch.Click
        Dim px, py, jp As Integer
        Dim bmp As Bitmap, g As System.Drawing.Graphics
        Dim ixx As Integer
        For jx = 1 To LimitX
            ' Uses the Bragg relation with Angle taken as twice the angle after division by
            ' Radian: d = (lambda_alpha1/2)/sin(Angle/Radian/2), rounded to 5 places.
            ps_Spacing(jx) = Math.Round((lambda_alpha1 / 2) / _
                Math.Sin(Angle(jx) / Radian / 2), 5)
        Next jx
        pSearchCounter = 1
        ' Ydivision is counts per pixel: the top count in NumericUpDown3 divided by the box
        ' height.
        Ydivision = NumericUpDown3.Value / PictureBox1.Height
        ' Disposing the old bitmap before dropping it frees its GDI memory at once rather than
        ' waiting for collection.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Nothing
        ' RemoveHandler does nothing when the handler is not attached, so this pair leaves exactly
        ' one PictureBox1_Paint subscription however often it runs.
        RemoveHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
        AddHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
        px = PictureBox1.Width
        py = PictureBox1.Height
        bmp = New Bitmap(px, py)
        g = System.Drawing.Graphics.FromImage(bmp)
        PictureBox1.Image = Nothing
        ' Draws segments between consecutive samples, stopping when jp + 1 reaches LimitX. x is
        ' pixels from the first angle, and y is flipped because the bitmap's origin is at the top.
        For jp = 1 To LimitX
            If (LimitX = (jp + 1)) Then Exit For
            x1 = (Angle(jp) / Xdivision) - Angle(1) / Xdivision
            y1 = (rawCPS(jp) / Ydivision)
            x2 = (Angle(jp + 1) / Xdivision) - Angle(1) / Xdivision
            y2 = (rawCPS(jp + 1) / Ydivision)
            g.DrawLine(drawPen1, x1, PictureBox1.Height - y1, x2, PictureBox1.Height - y2)
        Next jp
        g.Dispose()
        ' Assigning Image invalidates the box, but the repaint runs only after this handler
        ' returns, by which time the ps_ arrays below are filled.
        PictureBox1.Image = bmp
        task_peak_search = True
        ' Copies the trace for the search. ps_Spacing takes dSpacing here, replacing the values
        ' the first loop computed.
        For ixx = 1 To LimitX
            ps_Angle(ixx) = Angle(ixx)
            ps_Spacing(ixx) = dSpacing(ixx)
            ps_CPS(ixx) = rawCPS(ixx)
        Next ixx
    End Sub

    ''' <summary>
    ''' Redraws the trace as PeakSearch_Click does but leaves the ps_ arrays, Ydivision and
    ''' pSearchCounter unchanged, so a search already in force labels the new bitmap.
    ''' </summary>
    Private Sub bpanel3OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bpanel3OK.Click
        Dim px, py, jp As Integer
        Dim bmp As Bitmap, g As System.Drawing.Graphics
        RemoveHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
        AddHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
        px = PictureBox1.Width
        py = PictureBox1.Height
        bmp = New Bitmap(px, py)
        g = System.Drawing.Graphics.FromImage(bmp)
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Nothing
        For jp = 1 To LimitX
            If (LimitX = (jp + 1)) Then Exit For
            x1 = (Angle(jp) / Xdivision) - Angle(1) / Xdivision
            y1 = (rawCPS(jp) / Ydivision)
            x2 = (Angle(jp + 1) / Xdivision) - Angle(1) / Xdivision
            y2 = (rawCPS(jp + 1) / Ydivision)
            g.DrawLine(drawPen1, x1, PictureBox1.Height - y1, x2, PictureBox1.Height - y2)
        Next jp
        g.Dispose()
        PictureBox1.Image = bmp
    End Sub

    Private Sub ShowGridToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowGridToolStripMenuItem.Click
        ShowGrid = True
        ShowGridInP1()
    End Sub

    Private Sub HideGridToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideGridToolStripMenuItem.Click
        ShowGrid = False
        HideGridInP1()
    End Sub

    ''' <summary>
    ''' Makes the two boxes act as a pair. The auto choice resets the range boxes to StartAngle and
    ''' EndAngle and locks them; assigning a Value outside a NumericUpDown's Minimum to Maximum
    ''' throws.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        CheckBox1.Checked = True
        CheckBox2.Checked = False
        NumericUpDown1.Value = StartAngle
        NumericUpDown2.Value = EndAngle
        NumericUpDown1.Enabled = False
        NumericUpDown2.Enabled = False
        NumericUpDown3.Enabled = False
        PlotAuto.BringToFront()
        PlotCustom.SendToBack()
    End Sub

    ''' <summary>
    ''' The custom choice unlocks the range and count boxes and brings its plot button in front of
    ''' the auto one.
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        CheckBox2.Checked = True
        CheckBox1.Checked = False
        NumericUpDown1.Enabled = True
        NumericUpDown2.Enabled = True
        NumericUpDown3.Enabled = True
        PlotCustom.BringToFront()
        PlotAuto.SendToBack()
    End Sub

    Private Sub PlotCustom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlotCustom.Click
        DrawGraphCustom()
    End Sub

    Private Sub PlotAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlotAuto.Click
        Redraw_Raw()
    End Sub

    Private Sub CheckBox3_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        kAlpha1()
    End Sub

    Private Sub CheckBox4_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        kBeta()
    End Sub

    Private Sub CheckBox6_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox6.Click
        kAlpha2()
    End Sub

    Private Sub CheckBox5_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox5.Click
        ' Crosshr holds the text YES or NO; Invalidate asks for a repaint so the change shows.
        Crosshr = If(CheckBox5.Checked, "YES", "NO")
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>
    ''' Calls kAlpha1, kAlpha2 and kBeta after clearing the boxes, so each runs with its box
    ''' unchecked.
    ''' </summary>
    Private Sub bUncheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bUncheck.Click
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        kAlpha1()
        kAlpha2()
        kBeta()
        Crosshr = "NO"
    End Sub

    ' The mouse position over the graph, kept for the pointers and the background choice.
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove, PictureBox1.MouseDown
        pb1_x1 = e.X
        pb1_y1 = e.Y
        MoveOverGraph(e.X, e.Y)
    End Sub

    ''' <summary>
    ''' Declared with Handles, so it runs on each repaint alongside the PictureBox1_Paint added with
    ''' AddHandler.
    ''' </summary>
    Private Sub PictureBox1_PaintLines(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        DrawLines(e.Graphics, PictureBox1.Width, PictureBox1.Height)
    End Sub

    ''' <summary>
    ''' Saved Crosshr and lineX, filled by rmv_crosshr_with_status and read back by
    ''' getback_crosshr_with_status. Calling the second before the first sets lineX to Nothing.
    ''' </summary>
    Dim keptCrosshr As String
    Dim keptLineX() As Integer

    ''' <summary>
    ''' Takes the crosshairs and pointer lines off the graph, as for a screen copy, keeping which
    ''' were on; getback_crosshr_with_status puts them back.
    ''' </summary>
    Public Sub rmv_crosshr_with_status()
        keptCrosshr = Crosshr
        ' Clone gives a separate array, so assigning a new array to lineX next leaves the saved
        ' copy unchanged.
        keptLineX = lineX.Clone()
        Crosshr = "NO"
        ' Four -1 entries take all pointer lines off. Refresh repaints at once, so the graph is
        ' clear before the caller continues.
        lineX = New Integer() {-1, -1, -1, -1}
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Restores the saved state and repaints at once; call it only after rmv_crosshr_with_status.
    ''' </summary>
    Public Sub getback_crosshr_with_status()
        Crosshr = keptCrosshr
        lineX = keptLineX
        PictureBox1.Refresh()
    End Sub

    Private Sub Exit_FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exit_FileToolStripMenuItem.Click
        Dim CloseAns As DialogResult
        ' Asks before closing; on No the handler returns with nothing changed.
        CloseAns = MsgBox("Are you sure you want to close XPLOT v8.21 Application?", MsgBoxStyle.YesNo, "XPLOT v8.21")
        If CloseAns = Windows.Forms.DialogResult.Yes Then
            ProgressBar1.Visible = True
            ProgressBar1.Visible = True
            ' Steps the progress bar to 200, calling delay_ms(10) between steps; setting Value
            ' above the bar's Maximum throws.
            For ixx = 1 To 200
                delay_ms(10)
                ProgressBar1.Value = ixx
            Next ixx
            ProgressBar1.Visible = False
            ' Disposes the other forms before this one.
            Form2.Dispose()
            Form3.Dispose()
            Form4.Dispose()
            Me.Dispose()
        Else
            GoTo EndHere
        End If
EndHere:
    End Sub

    ''' <summary>
    ''' Each click on a range box redraws the custom plot with the box's current value.
    ''' </summary>
    Private Sub NumericUpDown1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.Click
        DrawGraphCustom()
    End Sub

    Private Sub NumericUpDown2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.Click
        DrawGraphCustom()
    End Sub

    Private Sub NumericUpDown3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown3.Click
        DrawGraphCustom()
    End Sub

    Private Sub ccGraphR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccGraphR.Click
        Panel_Two_Graph()
    End Sub

    Private Sub ccResetR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccResetR.Click
        Reset_Panel_Two()
    End Sub

    Private Sub ccBackgroundR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccBackgroundR.Click
        Panel_Two_Background()
    End Sub

    Private Sub ccXYScalesR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccXYScalesR.Click
        Panel_Two_XYScales()
    End Sub

    Private Sub ccTextR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccTextR.Click
        Panel_Two_Text()
    End Sub

    Private Sub ccGridR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccGridR.Click
        Panel_Two_Grid()
    End Sub

    Private Sub ccGraphL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccGraphL.Click
        Panel_One_Graph()
    End Sub

    Private Sub ccResetL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccResetL.Click
        Reset_Panel_One()
    End Sub

    Private Sub ccBackgroundL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccBackgroundL.Click
        Panel_One_Background()
    End Sub

    Private Sub ccXYScalesL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccXYScalesL.Click
        Panel_One_XYScales()
    End Sub

    Private Sub ccTextL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccTextL.Click
        Panel_One_Text()
    End Sub

    Private Sub ccGridL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccGridL.Click
        Panel_One_Grid()
    End Sub

    Private Sub Color_BarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color_BarToolStripMenuItem.Click
        ' Tabs are chosen by position, so reordering TabControl1's pages changes which page this
        ' opens.
        TabControl1.SelectTab(7)
    End Sub

    Private Sub ClearGraphsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearGraphsToolStripMenuItem.Click
        ' Clears both boxes and blanks the labels. task_peak_search stays set, so the next repaint
        ' still runs the search.
        pSearchCounter = 0
        RemoveHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
        AddHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
        PictureBox1.Image = Nothing
        PictureBox2.Image = Nothing
    End Sub

    Private Sub ShowPeakLabelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowPeakLabelsToolStripMenuItem.Click
        ' Only the flag and the handler change, so labels show or hide on the next repaint of
        ' PictureBox1.
        pSearchCounter = 1
        RemoveHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
        AddHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
    End Sub

    Private Sub HidePeakLabelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HidePeakLabelsToolStripMenuItem.Click
        pSearchCounter = 0
        RemoveHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
        AddHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
    End Sub

    Private Sub FontPeakLabels_BarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontPeakLabels_BarToolStripMenuItem.Click
        TabControl1.SelectTab(6)
    End Sub

    ''' <summary>
    ''' Fills the three wavelength boxes for the chosen source; text that matches no source leaves
    ''' everything unchanged. Each Text assignment fires that box's TextChanged handler, which
    ''' already sets the matching lambda, so the lambda lines repeat that work.
    ''' </summary>
    Private Sub ComboBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        If (ComboBox5.Text = "Cu") Then
            tAlpha1.Text = 1.5406
            tAlpha2.Text = 1.54439
            tBeta.Text = 1.39222
            lambda_alpha1 = tAlpha1.Text
            lambda_alpha2 = tAlpha2.Text
            lambda_beta = tBeta.Text
            wAlpha1.Text = "(" + tAlpha1.Text + ")"
            wAlpha2.Text = "(" + tAlpha2.Text + ")"
            wBeta.Text = "(" + tBeta.Text + ")"
            tSource.Text = "Copper"

        End If
        If (ComboBox5.Text = "Cr") Then
            tAlpha1.Text = 2.2897
            tAlpha2.Text = 2.29361
            tBeta.Text = 2.08487
            lambda_alpha1 = tAlpha1.Text
            lambda_alpha2 = tAlpha2.Text
            lambda_beta = tBeta.Text
            wAlpha1.Text = "(" + tAlpha1.Text + ")"
            wAlpha2.Text = "(" + tAlpha2.Text + ")"
            wBeta.Text = "(" + tBeta.Text + ")"
            tSource.Text = "Chromium"
        End If
        If (ComboBox5.Text = "Fe") Then
            tAlpha1.Text = 1.93604
            tAlpha2.Text = 1.93998
            tBeta.Text = 1.75661
            lambda_alpha1 = tAlpha1.Text
            lambda_alpha2 = tAlpha2.Text
            lambda_beta = tBeta.Text
            wAlpha1.Text = "(" + tAlpha1.Text + ")"
            wAlpha2.Text = "(" + tAlpha2.Text + ")"
            wBeta.Text = "(" + tBeta.Text + ")"
            tSource.Text = "Iron"
        End If
        If (ComboBox5.Text = "Co") Then
            tAlpha1.Text = 1.78897
            tAlpha2.Text = 1.79285
            tBeta.Text = 1.63229
            lambda_alpha1 = tAlpha1.Text
            lambda_alpha2 = tAlpha2.Text
            lambda_beta = tBeta.Text
            wAlpha1.Text = "(" + tAlpha1.Text + ")"
            wAlpha2.Text = "(" + tAlpha2.Text + ")"
            wBeta.Text = "(" + tBeta.Text + ")"
            tSource.Text = "Cobalt"
        End If
        If (ComboBox5.Text = "Mo") Then
            tAlpha1.Text = 0.7093
            tAlpha2.Text = 0.71359
            tBeta.Text = 0.63229
            lambda_alpha1 = tAlpha1.Text
            lambda_alpha2 = tAlpha2.Text
            lambda_beta = tBeta.Text
            wAlpha1.Text = "(" + tAlpha1.Text + ")"
            wAlpha2.Text = "(" + tAlpha2.Text + ")"
            wBeta.Text = "(" + tBeta.Text + ")"
            tSource.Text = "Molybdenum"
        End If
        If (ComboBox5.Text = "W") Then
            tAlpha1.Text = 0.209
            tAlpha2.Text = 0.2138
            tBeta.Text = 0.1844
            lambda_alpha1 = tAlpha1.Text
            lambda_alpha2 = tAlpha2.Text
            lambda_beta = tBeta.Text
            wAlpha1.Text = "(" + tAlpha1.Text + ")"
            wAlpha2.Text = "(" + tAlpha2.Text + ")"
            wBeta.Text = "(" + tBeta.Text + ")"
            tSource.Text = "Tungsten"
        End If
    End Sub

    ''' <summary>
    ''' Any of the three boxes can change, so each handler rebuilds all three bracketed captions.
    ''' </summary>
    Private Sub tAlpha1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tAlpha1.TextChanged
        wAlpha1.Text = "(" + tAlpha1.Text + ")"
        wAlpha2.Text = "(" + tAlpha2.Text + ")"
        wBeta.Text = "(" + tBeta.Text + ")"
        ' Empty or partial text, as while the box is being typed in, keeps the last wavelength.
        If IsNumeric(tAlpha1.Text) Then lambda_alpha1 = CSng(tAlpha1.Text)
    End Sub

    Private Sub tAlpha2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tAlpha2.TextChanged
        wAlpha1.Text = "(" + tAlpha1.Text + ")"
        wAlpha2.Text = "(" + tAlpha2.Text + ")"
        wBeta.Text = "(" + tBeta.Text + ")"
        If IsNumeric(tAlpha2.Text) Then lambda_alpha2 = CSng(tAlpha2.Text)
    End Sub

    Private Sub tBeta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tBeta.TextChanged
        wAlpha1.Text = "(" + tAlpha1.Text + ")"
        wAlpha2.Text = "(" + tAlpha2.Text + ")"
        wBeta.Text = "(" + tBeta.Text + ")"
        If IsNumeric(tBeta.Text) Then lambda_beta = CSng(tBeta.Text)
    End Sub

End Class
