''' <summary>
''' Restores the default colours of two plotting panels and lets the user recolour their parts
''' through colour dialogs. Each panel has a picture box holding a line plot of rawCPS against
''' Angle, a frame panel, two title labels and four arrays of eleven scale labels; panel one also
''' has glH and glY grid labels, and panel two has glx and glv labels. The reset and graph routines
''' rebuild the plot into a fresh bitmap with the shared drawPen1, so the pen colour set last stays
''' in that pen. Panel one scales points by Xdivision and Ydivision, while panel two derives its
''' factors from ScanRange, Ymax and its picture box size.
''' </summary>
Module set_colors
    ''' <summary>
    ''' Puts every panel-two element back to its default colours, then redraws the panel-two plot in
    ''' black. The LAd label loop is shared with Reset_Panel_One, so either reset also blackens all
    ''' 72 labels of each of those four arrays.
    ''' </summary>
    Public Sub Reset_Panel_Two()
        Dim XT As Integer

        Form1.glx2.BackColor = Color.Lavender
        Form1.glx12.BackColor = Color.Lavender
        Form1.glx3.BackColor = Color.Lavender
        Form1.glx13.BackColor = Color.Lavender
        Form1.glx4.BackColor = Color.Lavender
        Form1.glx14.BackColor = Color.Lavender
        Form1.glx5.BackColor = Color.Lavender
        Form1.glx15.BackColor = Color.Lavender
        Form1.glx16.BackColor = Color.Lavender

        Form1.glv2.BackColor = Color.Lavender
        Form1.glv3.BackColor = Color.Lavender
        Form1.glv4.BackColor = Color.Lavender
        Form1.glv5.BackColor = Color.Lavender


        Form1.lTitle_P2.ForeColor = Color.Black
        Form1.lTitle_P2.BackColor = Color.Moccasin

        Form1.xyTitle_P2.ForeColor = Color.Black
        Form1.xyTitle_P2.BackColor = Color.Moccasin


        ' The Panel2 frame gets Moccasin with a fore colour of RGB 128,128,255, the same pair the
        ' scale labels below receive.
        Form1.Panel2.BackColor = Color.Moccasin
        Form1.Panel2.ForeColor = Color.FromArgb(128, 128, 255)

        Form1.PictureBox2.BackColor = Color.White

        'color for axes  numbers
        For XT = 1 To 11
            ' Each of the four scale arrays must have elements 1 through 11; index 0 is never
            ' touched.
            txtScale(XT).BackColor = Color.Moccasin
            bxbScale(XT).BackColor = Color.Moccasin
            lylScale(XT).BackColor = Color.Moccasin
            ryrScale(XT).BackColor = Color.Moccasin


            txtScale(XT).ForeColor = Color.FromArgb(128, 128, 255)
            bxbScale(XT).ForeColor = Color.FromArgb(128, 128, 255)
            lylScale(XT).ForeColor = Color.FromArgb(128, 128, 255)
            ryrScale(XT).ForeColor = Color.FromArgb(128, 128, 255)
        Next XT


        'color for text  word
        For XT = 1 To 72
            ' LAda, LAds, LAdc and LAdi must each reach index 72.
            LAda(XT).ForeColor = Color.Black
            LAds(XT).ForeColor = Color.Black
            LAdc(XT).ForeColor = Color.Black
            LAdi(XT).ForeColor = Color.Black
        Next XT


        'reste graph
        Dim Width_Factor_Scale As Single
        Dim Height_Factor_Scale As Single
        Dim CoWidth As Integer
        Dim CoHeight As Integer
        Dim x1Scale As Integer
        Dim y1Scale As Integer
        Dim x2Scale As Integer
        Dim y2Scale As Integer
        Dim XPoints As Integer


        ' Each factor is data units per pixel: ScanRange 100 over a 500-pixel-wide box gives 0.2,
        ' and Ymax 1000 over a 250-pixel-high box gives 4. ScanRange and Ymax must be nonzero, or
        ' the later divisions give infinity or NaN, which cannot convert to Integer.
        Width_Factor_Scale = ScanRange / Form1.PictureBox2.Width
        Height_Factor_Scale = Ymax / Form1.PictureBox2.Height

        'define the color
        Form1.ColorDialog1.Color = Color.Black
        drawPen1.Color = Form1.ColorDialog1.Color
        'create the bitmap
        CoWidth = Form1.PictureBox2.Width
        CoHeight = Form1.PictureBox2.Height
        ' A new bitmap starts fully transparent, so the picture box BackColor shows behind the
        ' curve and a background change needs no redraw.
        Dim bm As New Bitmap(CoWidth, CoHeight)
        Dim g As Graphics = Graphics.FromImage(bm)
        ' Each redraw creates a new bitmap, so the previous one is disposed here rather than left
        ' holding its resources until collected.
        If Form1.PictureBox2.Image IsNot Nothing Then Form1.PictureBox2.Image.Dispose()
        Form1.PictureBox2.Image = Nothing
        'draw the graph
        For XPoints = 1 To LimitX
            ' The loop leaves as soon as XPoints + 1 equals LimitX, before that segment is drawn:
            ' with LimitX = 4 it draws the segments from point 1 to 2 and from 2 to 3.
            If LimitX = XPoints + 1 Then Exit For
            ' Subtracting the first angle shifts the curve so point 1 lands at x = 0. With width
            ' factor 0.2, Angle(1) = 10 and Angle(2) = 10.2 give x2Scale = 51 - 50 = 1 pixel;
            ' fractional results are rounded to the nearest Integer on assignment.
            x1Scale = Angle(XPoints) / Width_Factor_Scale - Angle(1) / Width_Factor_Scale
            ' With height factor 4, a rawCPS of 400 gives 100 pixels.
            y1Scale = rawCPS(XPoints) / Height_Factor_Scale
            x2Scale = Angle(XPoints + 1) / Width_Factor_Scale - Angle(1) / Width_Factor_Scale
            y2Scale = rawCPS(XPoints + 1) / Height_Factor_Scale


            ' Bitmap rows grow downward, so each y is subtracted from the box height; the
            ' 100-pixel value above is drawn at row 150 of a 250-pixel box, and larger counts sit
            ' higher.
            g.DrawLine(drawPen1, x1Scale, Form1.PictureBox2.Height - y1Scale, x2Scale, Form1.PictureBox2.Height - y2Scale)
        Next
        ' The Graphics is released before the bitmap is handed to the picture box, which keeps
        ' showing it until the next redraw disposes it.
        g.Dispose()
        Form1.PictureBox2.Image = bm


    End Sub
    ''' <summary>
    ''' Puts panel one back to its default colours and redraws its plot in black. In both the glH
    ''' run and the glY1 to glY11 run, labels 1 and 11 get DarkGray and every other label Lavender,
    ''' the same pattern Panel_One_Grid keeps.
    ''' </summary>
    Public Sub Reset_Panel_One()
        Dim XT As Integer
        Dim XPoints As Integer

        'reset Label glH and glV
        Form1.glH1.BackColor = Color.DarkGray
        Form1.glH2.BackColor = Color.Lavender
        Form1.glH12.BackColor = Color.Lavender
        Form1.glH3.BackColor = Color.Lavender
        Form1.glH13.BackColor = Color.Lavender
        Form1.glH4.BackColor = Color.Lavender
        Form1.glH14.BackColor = Color.Lavender
        Form1.glH5.BackColor = Color.Lavender
        Form1.glH15.BackColor = Color.Lavender
        Form1.glH6.BackColor = Color.Lavender
        Form1.glH16.BackColor = Color.Lavender
        Form1.glH7.BackColor = Color.Lavender
        Form1.glH17.BackColor = Color.Lavender
        Form1.glH8.BackColor = Color.Lavender
        Form1.glH18.BackColor = Color.Lavender
        Form1.glH9.BackColor = Color.Lavender
        Form1.glH19.BackColor = Color.Lavender
        Form1.glH10.BackColor = Color.Lavender
        Form1.glH20.BackColor = Color.Lavender
        Form1.glH11.BackColor = Color.DarkGray
        Form1.glH21.BackColor = Color.Lavender

        Form1.glY1.BackColor = Color.DarkGray
        Form1.glY2.BackColor = Color.Lavender
        Form1.glY3.BackColor = Color.Lavender
        Form1.glY4.BackColor = Color.Lavender
        Form1.glY5.BackColor = Color.Lavender
        Form1.glY6.BackColor = Color.Lavender
        Form1.glY7.BackColor = Color.Lavender
        Form1.glY8.BackColor = Color.Lavender
        Form1.glY9.BackColor = Color.Lavender
        Form1.glY10.BackColor = Color.Lavender
        Form1.glY11.BackColor = Color.DarkGray

        Form1.lTitle_P1.ForeColor = Color.Black
        Form1.lTitle_P1.BackColor = Color.Moccasin

        Form1.xyTitle_P1.ForeColor = Color.Black
        Form1.xyTitle_P1.BackColor = Color.Moccasin


        Form1.Panel1.BackColor = Color.Moccasin
        Form1.Panel1.ForeColor = Color.FromArgb(128, 128, 255)

        Form1.PictureBox1.BackColor = Color.White


        'color for axes  numbers
        For XT = 1 To 11
            xtScale(XT).BackColor = Color.Moccasin
            xbScale(XT).BackColor = Color.Moccasin
            ylScale(XT).BackColor = Color.Moccasin
            yrScale(XT).BackColor = Color.Moccasin


            xtScale(XT).ForeColor = Color.FromArgb(128, 128, 255)
            xbScale(XT).ForeColor = Color.FromArgb(128, 128, 255)
            ylScale(XT).ForeColor = Color.FromArgb(128, 128, 255)
            yrScale(XT).ForeColor = Color.FromArgb(128, 128, 255)
        Next XT


        'color for text  word
        For XT = 1 To 72
            LAda(XT).ForeColor = Color.Black
            LAds(XT).ForeColor = Color.Black
            LAdc(XT).ForeColor = Color.Black
            LAdi(XT).ForeColor = Color.Black
        Next XT


        'reste graph
        drawPen1.Color = Color.Black
        Dim CoWidth As Integer
        Dim CoHeight As Integer

        'create the bitmap
        CoWidth = Form1.PictureBox1.Width
        CoHeight = Form1.PictureBox1.Height
        Dim bm As New Bitmap(CoWidth, CoHeight)
        Dim g As Graphics = Graphics.FromImage(bm)
        If Form1.PictureBox1.Image IsNot Nothing Then Form1.PictureBox1.Image.Dispose()
        Form1.PictureBox1.Image = Nothing
        'draw the graph
        For XPoints = 1 To LimitX
            If LimitX = XPoints + 1 Then Exit For
            ' Unlike panel two, the scale comes from Xdivision and Ydivision, which must be set
            ' before this runs; Angle(1) is still subtracted so the curve starts at x = 0, and the
            ' loop exit and y flip follow the same rules as in Reset_Panel_Two.
            x1 = Angle(XPoints) / Xdivision - Angle(1) / Xdivision
            y1 = rawCPS(XPoints) / Ydivision
            x2 = Angle(XPoints + 1) / Xdivision - Angle(1) / Xdivision
            y2 = rawCPS(XPoints + 1) / Ydivision


            g.DrawLine(drawPen1, x1, Form1.PictureBox1.Height - y1, x2, Form1.PictureBox1.Height - y2)
        Next
        g.Dispose()
        Form1.PictureBox1.Image = bm


    End Sub
    ''' <summary>
    ''' Lets the user pick panel one's plot background; the dialog opens on white each time, not on
    ''' the current colour, and the curve stays visible because its bitmap is transparent elsewhere.
    ''' </summary>
    Public Sub Panel_One_Background()
        Form1.ColorDialog1.Color = Color.White
        ' Cancel leaves the background as it was.
        If Form1.ColorDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
        Form1.PictureBox1.BackColor = Form1.ColorDialog1.Color
    End Sub
    ''' <summary>
    ''' Same as Panel_One_Background, for the panel-two picture box.
    ''' </summary>
    Public Sub Panel_Two_Background()
        Form1.ColorDialog1.Color = Color.White
        If Form1.ColorDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
        Form1.PictureBox2.BackColor = Form1.ColorDialog1.Color
    End Sub

    ''' <summary>
    ''' Applies one chosen colour to the panel one frame, lTitle_P1 and all 44 scale labels;
    ''' xyTitle_P1 keeps its back colour.
    ''' </summary>
    Public Sub Panel_One_XYScales()
        Dim X As Integer
        Form1.ColorDialog1.Color = Color.White
        ' Cancel leaves the panel and the scale labels as they were.
        If Form1.ColorDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
        Form1.Panel1.BackColor = Form1.ColorDialog1.Color
        Form1.lTitle_P1.BackColor = Form1.ColorDialog1.Color
        For X = 1 To 11
            xtScale(X).BackColor = Form1.ColorDialog1.Color
            xbScale(X).BackColor = Form1.ColorDialog1.Color
            ylScale(X).BackColor = Form1.ColorDialog1.Color
            yrScale(X).BackColor = Form1.ColorDialog1.Color
        Next X
    End Sub

    ''' <summary>
    ''' Panel-two counterpart of Panel_One_XYScales; xyTitle_P2 is likewise left unchanged.
    ''' </summary>
    Public Sub Panel_Two_XYScales()
        Dim X As Integer
        Form1.ColorDialog1.Color = Color.White
        If Form1.ColorDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
        Form1.Panel2.BackColor = Form1.ColorDialog1.Color
        Form1.lTitle_P2.BackColor = Form1.ColorDialog1.Color
        For X = 1 To 11
            txtScale(X).BackColor = Form1.ColorDialog1.Color
            bxbScale(X).BackColor = Form1.ColorDialog1.Color
            lylScale(X).BackColor = Form1.ColorDialog1.Color
            ryrScale(X).BackColor = Form1.ColorDialog1.Color
        Next X
    End Sub

    ''' <summary>
    ''' A new dialog is built on each call, so it opens on its own default colour rather than the
    ''' last choice; the result becomes the fore colour of all 44 panel-one scale labels and both
    ''' panel-one titles.
    ''' </summary>
    Public Sub Panel_One_Text()
        Dim X As Integer
        Dim AnotherColorDialog As New System.Windows.Forms.ColorDialog


        AnotherColorDialog.AllowFullOpen = True
        AnotherColorDialog.ShowHelp = False
        ' Presets only the first of the dialog's custom colour slots.
        AnotherColorDialog.CustomColors = New Integer() {0}

        ' Cancel leaves these labels as they were.
        If AnotherColorDialog.ShowDialog() = DialogResult.Cancel Then Exit Sub

        For X = 1 To 11
            xtScale(X).ForeColor = AnotherColorDialog.Color
            xbScale(X).ForeColor = AnotherColorDialog.Color
            ylScale(X).ForeColor = AnotherColorDialog.Color
            yrScale(X).ForeColor = AnotherColorDialog.Color
        Next X


        Form1.lTitle_P1.ForeColor = AnotherColorDialog.Color
        Form1.xyTitle_P1.ForeColor = AnotherColorDialog.Color
    End Sub
    ''' <summary>
    ''' Panel-two counterpart of Panel_One_Text, covering the txtScale, bxbScale, lylScale and
    ''' ryrScale arrays and both panel-two titles.
    ''' </summary>
    Public Sub Panel_Two_Text()
        Dim X As Integer
        Dim AnotherColorDialog As New System.Windows.Forms.ColorDialog

        AnotherColorDialog.AllowFullOpen = True
        AnotherColorDialog.ShowHelp = False
        AnotherColorDialog.CustomColors = New Integer() {0}

        If AnotherColorDialog.ShowDialog() = DialogResult.Cancel Then Exit Sub


        For X = 1 To 11
            txtScale(X).ForeColor = AnotherColorDialog.Color
            bxbScale(X).ForeColor = AnotherColorDialog.Color
            lylScale(X).ForeColor = AnotherColorDialog.Color
            ryrScale(X).ForeColor = AnotherColorDialog.Color
        Next X


        Form1.lTitle_P2.ForeColor = AnotherColorDialog.Color
        Form1.xyTitle_P2.ForeColor = AnotherColorDialog.Color

    End Sub


    ''' <summary>
    ''' Recolours the nine glx labels and four glv labels of panel two with one chosen colour;
    ''' unlike panel one, no label here is held at DarkGray.
    ''' </summary>
    Public Sub Panel_Two_Grid()
        Dim AnotherColorDialog As New System.Windows.Forms.ColorDialog

        AnotherColorDialog.AllowFullOpen = True
        AnotherColorDialog.ShowHelp = False
        ' The first custom slot is seeded with this fixed value, as in Panel_One_Grid.
        AnotherColorDialog.CustomColors = New Integer() {16443110}

        ' Cancel leaves every grid label below as it was.
        If AnotherColorDialog.ShowDialog() = DialogResult.Cancel Then Exit Sub


        Form1.glx2.BackColor = AnotherColorDialog.Color
        Form1.glx12.BackColor = AnotherColorDialog.Color
        Form1.glx3.BackColor = AnotherColorDialog.Color
        Form1.glx13.BackColor = AnotherColorDialog.Color
        Form1.glx4.BackColor = AnotherColorDialog.Color
        Form1.glx14.BackColor = AnotherColorDialog.Color
        Form1.glx5.BackColor = AnotherColorDialog.Color
        Form1.glx15.BackColor = AnotherColorDialog.Color
        Form1.glx16.BackColor = AnotherColorDialog.Color

        Form1.glv2.BackColor = AnotherColorDialog.Color
        Form1.glv3.BackColor = AnotherColorDialog.Color
        Form1.glv4.BackColor = AnotherColorDialog.Color
        Form1.glv5.BackColor = AnotherColorDialog.Color
    End Sub
    ''' <summary>
    ''' Recolours panel one's grid labels after a confirmed choice, but re-forces glH1, glH11, glY1
    ''' and glY11 to DarkGray so those four keep the reset's look whatever colour is picked.
    ''' </summary>
    Public Sub Panel_One_Grid()
        Dim AnotherColorDialog As New System.Windows.Forms.ColorDialog

        AnotherColorDialog.AllowFullOpen = True
        AnotherColorDialog.ShowHelp = False
        AnotherColorDialog.CustomColors = New Integer() {16443110}

        If AnotherColorDialog.ShowDialog() = DialogResult.Cancel Then Exit Sub

        Form1.glH1.BackColor = Color.DarkGray
        Form1.glH2.BackColor = AnotherColorDialog.Color
        Form1.glH12.BackColor = AnotherColorDialog.Color
        Form1.glH3.BackColor = AnotherColorDialog.Color
        Form1.glH13.BackColor = AnotherColorDialog.Color
        Form1.glH4.BackColor = AnotherColorDialog.Color
        Form1.glH14.BackColor = AnotherColorDialog.Color
        Form1.glH5.BackColor = AnotherColorDialog.Color
        Form1.glH15.BackColor = AnotherColorDialog.Color
        Form1.glH6.BackColor = AnotherColorDialog.Color
        Form1.glH16.BackColor = AnotherColorDialog.Color
        Form1.glH7.BackColor = AnotherColorDialog.Color
        Form1.glH17.BackColor = AnotherColorDialog.Color
        Form1.glH8.BackColor = AnotherColorDialog.Color
        Form1.glH18.BackColor = AnotherColorDialog.Color
        Form1.glH9.BackColor = AnotherColorDialog.Color
        Form1.glH19.BackColor = AnotherColorDialog.Color
        Form1.glH10.BackColor = AnotherColorDialog.Color
        Form1.glH20.BackColor = AnotherColorDialog.Color
        Form1.glH11.BackColor = Color.DarkGray
        Form1.glH21.BackColor = AnotherColorDialog.Color

        Form1.glY1.BackColor = Color.DarkGray
        Form1.glY2.BackColor = AnotherColorDialog.Color
        Form1.glY3.BackColor = AnotherColorDialog.Color
        Form1.glY4.BackColor = AnotherColorDialog.Color
        Form1.glY5.BackColor = AnotherColorDialog.Color
        Form1.glY6.BackColor = AnotherColorDialog.Color
        Form1.glY7.BackColor = AnotherColorDialog.Color
        Form1.glY8.BackColor = AnotherColorDialog.Color
        Form1.glY9.BackColor = AnotherColorDialog.Color
        Form1.glY10.BackColor = AnotherColorDialog.Color
        Form1.glY11.BackColor = Color.DarkGray

    End Sub

    ''' <summary>
    ''' Asks for a new curve colour, presetting ColorDialog1 to black, and redraws panel one's plot
    ''' with it; the choice is stored in the shared drawPen1.
    ''' </summary>
    Public Sub Panel_One_Graph()
        Dim XPoints As Integer

        Form1.ColorDialog1.Color = Color.Black
        ' Cancel leaves the curve in its colour.
        If Form1.ColorDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
        drawPen1.Color = Form1.ColorDialog1.Color

        'reste graph
        Dim CoWidth As Integer
        Dim CoHeight As Integer

        'create the bitmap
        CoWidth = Form1.PictureBox1.Width
        CoHeight = Form1.PictureBox1.Height
        Dim bm As New Bitmap(CoWidth, CoHeight)
        Dim g As Graphics = Graphics.FromImage(bm)
        If Form1.PictureBox1.Image IsNot Nothing Then Form1.PictureBox1.Image.Dispose()
        Form1.PictureBox1.Image = Nothing
        'draw the graph
        For XPoints = 1 To LimitX
            If LimitX = XPoints + 1 Then Exit For
            ' Same scaling as Reset_Panel_One: Xdivision and Ydivision per pixel, with Angle(1) as
            ' the x origin.
            x1 = Angle(XPoints) / Xdivision - Angle(1) / Xdivision
            y1 = rawCPS(XPoints) / Ydivision
            x2 = Angle(XPoints + 1) / Xdivision - Angle(1) / Xdivision
            y2 = rawCPS(XPoints + 1) / Ydivision


            g.DrawLine(drawPen1, x1, Form1.PictureBox1.Height - y1, x2, Form1.PictureBox1.Height - y2)
        Next
        g.Dispose()
        Form1.PictureBox1.Image = bm
    End Sub

    ''' <summary>
    ''' Asks for a curve colour and redraws panel two with factors derived from ScanRange, Ymax and
    ''' the box size, so a box of any size maps ScanRange across its width and Ymax across its
    ''' height.
    ''' </summary>
    Public Sub Panel_Two_Graph()
        Dim XPoints As Integer

        Dim x1Scale As Integer
        Dim Width_Factor_Scale As Single
        Dim Height_Factor_Scale As Single
        Dim y1Scale As Integer
        Dim x2Scale As Integer
        Dim y2Scale As Integer


        'reset graph
        Width_Factor_Scale = ScanRange / Form1.PictureBox2.Width
        Height_Factor_Scale = Ymax / Form1.PictureBox2.Height
        'define the color
        Form1.ColorDialog1.Color = Color.Black
        If Form1.ColorDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
        drawPen1.Color = Form1.ColorDialog1.Color
        'create the bitmap
        Dim CoWidth = Form1.PictureBox2.Width
        Dim CoHeight = Form1.PictureBox2.Height
        Dim bm As New Bitmap(CoWidth, CoHeight)
        Dim g As Graphics = Graphics.FromImage(bm)
        If Form1.PictureBox2.Image IsNot Nothing Then Form1.PictureBox2.Image.Dispose()
        Form1.PictureBox2.Image = Nothing
        'draw the graph
        For XPoints = 1 To LimitX
            If LimitX = XPoints + 1 Then Exit For
            x1Scale = Angle(XPoints) / Width_Factor_Scale - Angle(1) / Width_Factor_Scale
            y1Scale = rawCPS(XPoints) / Height_Factor_Scale
            x2Scale = Angle(XPoints + 1) / Width_Factor_Scale - Angle(1) / Width_Factor_Scale
            y2Scale = rawCPS(XPoints + 1) / Height_Factor_Scale


            ' Height minus the scaled value flips the y axis, as in Reset_Panel_Two.
            g.DrawLine(drawPen1, x1Scale, Form1.PictureBox2.Height - y1Scale, x2Scale, Form1.PictureBox2.Height - y2Scale)
        Next
        g.Dispose()
        Form1.PictureBox2.Image = bm
    End Sub

End Module
