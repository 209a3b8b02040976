Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Module redraw_graph
    Public FileType As String

    ''' <summary>
    ''' Uses whatever Xdivision and Ydivision Redraw_Raw last set and does not update the labels.
    ''' </summary>
    Sub ReDrawPattern()
        Dim drawArea As Bitmap
        Dim PicWidth As Integer = Form1.PictureBox1.Width
        Dim PicHeight As Integer = Form1.PictureBox1.Height 'defines the constraint of picture box printing
        drawArea = New Bitmap(PicWidth, PicHeight)

        Dim drawing As Graphics = Graphics.FromImage(drawArea)

        If Form1.PictureBox1.Image IsNot Nothing Then Form1.PictureBox1.Image.Dispose()
        Form1.PictureBox1.Image = Nothing

        For i = 1 To draw_graph.LimitX
            If draw_graph.LimitX = i + 1 Then Exit For
            draw_graph.x1 = draw_graph.Angle(i) / draw_graph.Xdivision - draw_graph.Angle(1) / draw_graph.Xdivision
            draw_graph.y1 = draw_graph.rawCPS(i) / draw_graph.Ydivision
            draw_graph.x2 = draw_graph.Angle(i + 1) / draw_graph.Xdivision - draw_graph.Angle(1) / draw_graph.Xdivision
            draw_graph.y2 = draw_graph.rawCPS(i + 1) / draw_graph.Ydivision
            drawing.DrawLine(draw_graph.drawPen1, draw_graph.x1, Form1.PictureBox1.Height - draw_graph.y1, draw_graph.x2, Form1.PictureBox1.Height - draw_graph.y2)
        Next
        drawing.Dispose()

        Form1.PictureBox1.Image = drawArea
    End Sub


    Sub Redraw_Raw()
        Dim drawArea As Bitmap
        Dim PicWidth As Integer = Form1.PictureBox1.Width
        Dim PicHeight As Integer = Form1.PictureBox1.Height 'defines the constraint of picture box printing
        drawArea = New Bitmap(PicWidth, PicHeight)

        Dim drawing As Graphics = Graphics.FromImage(drawArea)

        YmaxPublic = Ymax
        draw_graph.ScanRange = draw_graph.EndAngle - draw_graph.StartAngle

        draw_graph.Xdivision = draw_graph.ScanRange / Form1.PictureBox1.Width

        '**********************************
        '*                                *
        '* COUNTS/SECOND/PIXEL (Y-Division)           *
        '*                                *
        '**********************************

        draw_graph.Ydivision = draw_graph.Ymax / Form1.PictureBox1.Height


        '   ***************************************************************
        '   *                      GRAPH SCALE UPDATE                     *
        '   ***************************************************************

        For xScaleNumber = 0 To 10
            ' The label arrays start at 1 and hold 11 ticks at tenths of the range. A start of 10
            ' with a range of 40 gives 10, 14, and so on up to 50.
            set_label_arry.xbScale(xScaleNumber + 1).Text = CStr(Math.Round(draw_graph.StartAngle + (draw_graph.ScanRange / 10) * xScaleNumber, 2)) 'sets the text of the bottom scale label
            set_label_arry.xtScale(xScaleNumber + 1).Text = CStr(Math.Round(draw_graph.StartAngle + (draw_graph.ScanRange / 10) * xScaleNumber, 2)) 'sets the text of the top scale label
        Next xScaleNumber

        For yScaleNumber = 0 To 10
            ' Y labels run from 0 to YmaxPublic in tenths, rounded to whole counts.
            set_label_arry.ylScale(yScaleNumber + 1).Text = CStr(Math.Round((YmaxPublic / 10) * yScaleNumber, 0)) 'sets the text of the left scale label
            set_label_arry.yrScale(yScaleNumber + 1).Text = CStr(Math.Round((YmaxPublic / 10) * yScaleNumber, 0)) 'sets the text of the right scale label
        Next yScaleNumber
        If Form1.PictureBox1.Image IsNot Nothing Then Form1.PictureBox1.Image.Dispose()
        Form1.PictureBox1.Image = Nothing
        ' Any error from here on jumps to P1000, so the picture box stays blank and the angle,
        ' step and time fields keep their old text.
        On Error GoTo P1000

        'Converts all Angle Data (x) to pixels to be displayed
        '[pixels] on x-axis = [UserInputtedAngle/Angle] - starting angle / [UserInputtedAngle/Angle] per pixel

        'Converts all cps Data (y) to pixels to be displayed
        '[pixels] on y-axis = [ACPS count] / [counts] per pixel


        For i = 1 To draw_graph.LimitX

            If draw_graph.LimitX = i + 1 Then Exit For
            ' Subtracting Angle(1) puts the first point at x = 0. For a 40 degree range on an 800
            ' pixel box, Xdivision is 0.05, so an angle of 12 with Angle(1) at 10 lands at 40
            ' pixels.
            draw_graph.x1 = draw_graph.Angle(i) / draw_graph.Xdivision - draw_graph.Angle(1) / draw_graph.Xdivision
            draw_graph.y1 = draw_graph.rawCPS(i) / draw_graph.Ydivision
            draw_graph.x2 = draw_graph.Angle(i + 1) / draw_graph.Xdivision - draw_graph.Angle(1) / draw_graph.Xdivision
            draw_graph.y2 = draw_graph.rawCPS(i + 1) / draw_graph.Ydivision
            ' Pixel rows grow downward, so y is taken from the height to put zero counts at the
            ' bottom edge.
            drawing.DrawLine(draw_graph.drawPen1, draw_graph.x1, Form1.PictureBox1.Height - draw_graph.y1, draw_graph.x2, Form1.PictureBox1.Height - draw_graph.y2)
        Next

        Form1.PictureBox1.Image = drawArea

        Form1.tStartAngle.Text = System.Math.Round(draw_graph.StartAngle, 2)
        Form1.tStopAngle.Text = System.Math.Round(draw_graph.EndAngle, 2)
        Form1.tStepSize.Text = System.Math.Round(draw_graph.StepSize, 2)
        Form1.tScanRange.Text = System.Math.Round(draw_graph.ScanRange, 2)
        Form1.tTotalSteps.Text = draw_graph.nS
        Form1.tDateTime.Text = DateTime.Now
P1000:
        drawing.Dispose()
    End Sub

End Module
