' Loads angle and count scans from text or XML files into the module's shared arrays, draws them
' as line plots on Form1's picture boxes, and writes them back out as text. DrawGraphRaw and
' DrawForSmoBl are the loaders: they fill Angle, rawCPS and dSpacing and set StartAngle, StepSize,
' EndAngle, nS, LimitX, _FilterIndex and FileName. DrawGraphCustom and ExportAsciiData only read
' that state, so a loader must run before them. Every plot maps a point the same way: the angle's
' offset from the first angle is divided by degrees per pixel, and the counts are divided by
' counts per pixel, measured up from the bottom edge.
Imports System.Xml

Module draw_graph
    Dim _Title As String = "XPLOT v8.21"
    ''' <summary>
    ''' Filter picked in the open dialog (1 raw .dat, 2 XML, 3 smoothing, 4 baseline);
    ''' ExportAsciiData chooses its column layout from it.
    ''' </summary>
    Dim _FilterIndex As Integer
    ''' <summary>
    ''' Read from the settings file by DrawGraphRaw: shErr is added to every angle it loads, and
    ''' rDigit is the number of decimals XML angles are rounded to.
    ''' </summary>
    Dim shErr As Single, rDigit As Integer
    Public StartAngle, EndAngle, ScanRange, StepSize As Single
    Public x1, y1, x2, y2 As Integer
    Public Xdivision, Ydivision As Single
    ''' <summary>
    ''' LimitX is the end bound shared by the loaders, the plot loops and ExportAsciiData.
    ''' </summary>
    Public Ymax, LimitX, pSearchCounter As Integer
    Public FileName As String
    ''' <summary>
    ''' nS is the number of points loaded; YmaxPublic is the counts value at the top of the plot,
    ''' used for the Y scale labels.
    ''' </summary>
    Public nS, YmaxPublic As Integer
    Public lambda_alpha1, lambda_alpha2, lambda_beta As Single
    Public PlottingTask As String

    ''' <summary>
    ''' Indices run from 0 to 20000; the loaders fill from index 1, so index 0 is not used by them.
    ''' </summary>
    Public Angle(20000) As Single, rawCPS(20000) As Integer, dSpacing(20000) As Single
    Public drawPen1 As New Pen(Color.Black, 1)
    ''' <summary>
    ''' Degrees per radian; angles are divided by it before Math.Sin.
    ''' </summary>
    Public Radian As Double = 57.2957795131
    Public ps_Angle(20000), ps_Spacing(20000) As Single
    Public ps_CPS(20000), _dSN(20000) As Integer

    ''' <summary>
    ''' Redraws PictureBox1 for a window chosen on the form: NumericUpDown1 is the left angle,
    ''' NumericUpDown2 the right angle and NumericUpDown3 the counts at the top, using whatever the
    ''' last loader left in the arrays.
    ''' </summary>
    Sub DrawGraphCustom()
        Dim mStartAngle, StepOfPercentage, RealReferenceAngle, CustomXdivision, CustomYdivision As Single
        Dim StartTriggerStep As Integer
        Dim RWidth As Integer = Form1.PictureBox1.Width
        Dim RHeight As Integer = Form1.PictureBox1.Height
        Dim objBitmap1 As New Bitmap(RWidth, RHeight)
        Dim G1 As Graphics = Graphics.FromImage(objBitmap1)

        StepOfPercentage = Form1.NumericUpDown1.Value
        mStartAngle = Form1.NumericUpDown1.Value
        StartTriggerStep = (Form1.NumericUpDown1.Value - StartAngle) / StepSize + 1 '----> Rerference angle start location
        ' Index of the right-edge point, found from the step size on the assumption of evenly
        ' spaced angles: StartAngle 10, StepSize 0.02 and a right edge of 30 give DD = 1000.
        Dim DD As Integer = (Form1.NumericUpDown2.Value - StartAngle) / StepSize '---> trigger angle start location
        RealReferenceAngle = Form1.NumericUpDown2.Value - Form1.NumericUpDown1.Value
        Dim xx As Integer = Form1.NumericUpDown3.Value
        YmaxPublic = xx
        ' Degrees and counts per pixel; a 20° window on a 500-pixel-wide box gives 0.04° per
        ' pixel.
        CustomXdivision = RealReferenceAngle / Form1.PictureBox1.Width
        CustomYdivision = xx / Form1.PictureBox1.Height
        ' Eleven labels per axis at tenths of the window, so a window from 10 to 30 is labelled
        ' 10, 12, ..., 30.
        For i As Integer = 0 To 10
            xbScale(i + 1).Text = Math.Round(mStartAngle + (RealReferenceAngle / 10) * i, 2) '----> draw ploting area for raw data
            xtScale(i + 1).Text = Math.Round(mStartAngle + (RealReferenceAngle / 10) * i, 2)
        Next
        For i As Integer = 0 To 10
            ylScale(i + 1).Text = Math.Round((xx / 10) * i, 0) '----> draw ploting area for raw data
            yrScale(i + 1).Text = Math.Round((xx / 10) * i, 0)
        Next
        ' Cleared first, so if drawing fails the box stays empty and line_error returns without a
        ' message.
        Form1.PictureBox1.Image = Nothing
        On Error GoTo line_error
        ' Drawing starts at point 1 whatever the left edge is, and points below it get negative x
        ' and fall off the left of the bitmap. The Exit For ends the loop at i = DD - 1, so with
        ' DD = 1000 segments 1 to 998 are drawn, reaching point 999.
        For i As Integer = 1 To DD
            If DD = i + 1 Then Exit For
            ' Assigning to the Integer rounds to a whole pixel; at 0.04° per pixel, 12° in a
            ' window starting at 10 lands at x = 50.
            x1 = Angle(i) / CustomXdivision - mStartAngle / CustomXdivision
            y1 = rawCPS(i) / CustomYdivision
            x2 = Angle(i + 1) / CustomXdivision - mStartAngle / CustomXdivision
            y2 = rawCPS(i + 1) / CustomYdivision
            ' y is subtracted from the box height so higher counts sit higher; counts above
            ' NumericUpDown3 give a negative row and are clipped off the top.
            G1.DrawLine(drawPen1, x1, Form1.PictureBox1.Height - y1, x2, Form1.PictureBox1.Height - y2)
        Next
        Form1.PictureBox1.Image = objBitmap1
        Exit Sub
line_error:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Asks for a scan file, loads it into the shared arrays, fills the scan summary boxes and
    ''' draws the whole scan on both PictureBox1 and PictureBox2.
    ''' </summary>
    Sub DrawGraphRaw()
        Dim TotalCounts As Integer
        Dim SourceFile, PathName, FN As String
        Dim RadianAngle As Double

        Dim RWidth As Integer = Form1.PictureBox1.Width
        Dim RHeight As Integer = Form1.PictureBox1.Height
        Dim objBitmap1 As New Bitmap(RWidth, RHeight)
        Dim G1 As Graphics = Graphics.FromImage(objBitmap1)
        Dim ww1 As Integer = Form1.PictureBox2.Width
        Dim wh1 As Integer = Form1.PictureBox2.Height
        Dim objBitmap2 As New Bitmap(ww1, wh1)
        Dim G2 As Graphics = Graphics.FromImage(objBitmap2)
        SourceFile = Form1.OpenFileDialog1.DefaultExt
        PathName = "C:\XRD\def_Settings.dat"
        ' The settings file is read before any error handler is set, so a failure here raises out
        ' of this sub instead of reaching line_error.
        FileOpen(3, PathName, OpenMode.Input, OpenAccess.Read) '<---- open saved setting
        Input(3, shErr)
        Input(3, rDigit)
        FileClose(3)
        task_peak_search = False
        Call pslClear_Contents()
        On Error GoTo line_error
        SourceFile = "xml"
        pSearchCounter = 0
        With Form1.OpenFileDialog1
            .DefaultExt = "dat"
            .Filter = "Raw Data Files|*.dat|XML Document|*.xml|Smoothing Data Files|*.smo|BaseLine Data Files|*.bal"
            .Title = _Title
            .FileName = ""
            ' Cancelling leaves the previously loaded data and FileName as they were.
            If .ShowDialog = DialogResult.OK Then
                FileName = .FileName
                _FilterIndex = Form1.OpenFileDialog1.FilterIndex
            Else
                Exit Sub
            End If
        End With
        FN = System.IO.Path.GetFileName(FileName)
        Form1.tFileName.Text = FN

        Dim LineCount As Integer
        Dim MyList As New List(Of String)
        ' This first pass only counts lines, which bounds the Input loop below; the lines kept in
        ' MyList are not read again.
        Using sr As New System.IO.StreamReader(FileName)
            Dim line As String

            ' Read lines from the file until the end of
            ' the file is reached.
            line = sr.ReadLine()
            Do Until line Is Nothing
                MyList.Add(line)
                LineCount = LineCount + 1
                line = sr.ReadLine()
            Loop
        End Using
        LimitX = 0
        Dim cc As Integer
        cc = 1
        FileOpen(1, FileName, OpenMode.Input)
        ' Each pass reads one record, one field per Input call, and reading past the end of the
        ' file ends the loop at cps_read_error. For XML (filter 2) nothing is read here, and the
        ' XML branch below sets the scan values again.
        For i = 1 To LineCount
            On Error GoTo cps_read_error
            ' LimitX ends one past the last point read (set below for every type, as in
            ' DrawForSmoBl). Drawing and export both stop at point LimitX - 1.
            LimitX = LimitX + 1
            If _FilterIndex = 1 Then
                Input(1, Angle(i))
                Angle(i) = Angle(i) + shErr
                Input(1, rawCPS(i))
                RadianAngle = Angle(i) / Radian
                ' d-spacing from the angle taken as 2θ, d = lambda_alpha1 / (2 sin θ): with
                ' lambda_alpha1 = 1.5406 at 30°, 0.7703 / sin 15° gives about 2.9762.
                dSpacing(i) = Math.Round(lambda_alpha1 / 2 / Math.Sin(RadianAngle / 2), 5)
            End If
            If _FilterIndex = 3 Then
                Input(1, Angle(i))
                Angle(i) = Angle(i) + shErr
                ' The stored d-spacing is read only to move past it; it is replaced below by one
                ' computed from the shifted angle.
                Input(1, dSpacing(i))
                Input(1, rawCPS(i))
                RadianAngle = Angle(i) / Radian
                dSpacing(i) = Math.Round(lambda_alpha1 / 2 / Math.Sin(RadianAngle / 2), 5)
            End If

            If _FilterIndex = 4 Then
                Input(1, Angle(i))
                Angle(i) = Angle(i) + shErr
                Input(1, dSpacing(i))
                Input(1, rawCPS(i))
                RadianAngle = Angle(i) / Radian
                dSpacing(i) = Math.Round(lambda_alpha1 / 2 / Math.Sin(RadianAngle / 2), 5)
            End If

            ' Recomputed on every pass. The step comes from the first two points only, so the scan
            ' is taken as evenly stepped, and the end angle is the last point read.
            StartAngle = Angle(1)
            StepSize = Angle(2) - Angle(1)
            EndAngle = Angle(i)
            If rawCPS(cc) < rawCPS(i) Then cc = i
            TotalCounts = i
            nS = i
        Next
cps_read_error:
        ' Reached after the last line and after a read error alike, so file #1 is always closed
        ' here. The read error is then cleared, so that the errors below go to line_error.
        FileClose(1)
        On Error GoTo -1
        On Error GoTo line_error
        ' Each /file/intensity element gives one point, with X as the angle and cps as the counts.
        ' Y and T must also be present, because taking .Value of a missing attribute throws and
        ' goes to line_error.
        If _FilterIndex = 2 Then
            Dim hh = 0
            LimitX = 0
            Dim xmldoc As New XmlDocument
            xmldoc.Load(FileName)
            Dim list As XmlNodeList = xmldoc.SelectNodes("/file/intensity")
            Dim S_angle, S_dSpacing, S_T, S_CPS As String
            For Each intensity As XmlNode In list
                S_angle = intensity.Attributes.GetNamedItem("X").Value
                S_dSpacing = intensity.Attributes.GetNamedItem("Y").Value
                S_T = intensity.Attributes.GetNamedItem("T").Value
                S_CPS = intensity.Attributes.GetNamedItem("cps").Value
                hh = hh + 1
                Angle(hh) = S_angle
                ' Only XML angles are rounded, to rDigit decimals after the shift.
                Angle(hh) = Math.Round(Angle(hh) + shErr, rDigit)
                rawCPS(hh) = S_CPS
                RadianAngle = Angle(hh) / Radian
                dSpacing(hh) = Math.Round(lambda_alpha1 / 2 / Math.Sin(RadianAngle / 2), 5)
                LimitX = LimitX + 1
                _dSN(hh) = hh
            Next
            StartAngle = Angle(1)
            EndAngle = Angle(hh)
            StepSize = Angle(2) - Angle(1)
            TotalCounts = hh
            nS = hh

        End If
        LimitX = nS + 1
        If _FilterIndex = 1 Then
            Form1.Label26.Text = "Angle" & Space(4) & "Counts"
        End If
        If _FilterIndex = 2 Then Form1.Label26.Text = "XML Data Format"
        If _FilterIndex = 3 Or _FilterIndex = 4 Then Form1.Label26.Text = "Angle" & Space(3) & "d-Space" & Space(3) & "Counts"

        ReadAllData()
        ' Limits the window inputs that DrawGraphCustom reads to the loaded scan.
        Form1.NumericUpDown1.Minimum = StartAngle
        Form1.NumericUpDown2.Maximum = EndAngle
        Form1.TabControl1.SelectTab(4)
        ' The Y scale comes from NumericUpDown3, not from the data, so counts above it run off the
        ' top.
        Ymax = Form1.NumericUpDown3.Value
        YmaxPublic = Ymax
        ScanRange = EndAngle - StartAngle

        ' A 10 to 80° scan on a 700-pixel-wide box gives 0.1° per pixel, so 35° lands at x = 250;
        ' a Ymax of 1000 on a 500-pixel-high box gives 2 counts per pixel, so 400 counts is drawn
        ' at row 500 - 200 = 300.
        Xdivision = ScanRange / Form1.PictureBox1.Width
        Ydivision = Ymax / Form1.PictureBox1.Height
        Dim Xdivision2 As Single
        Dim Ydivision2 As Single
        Dim sx1, sy1, sx2, sy2 As Integer
        ' PictureBox2 gets its own scale from its own size, so the same scan fills both boxes.
        Xdivision2 = ScanRange / Form1.PictureBox2.Width
        Ydivision2 = Ymax / Form1.PictureBox2.Height
        For i As Integer = 0 To 10
            xbScale(i + 1).Text = Math.Round(StartAngle + (ScanRange / 10) * i, 2) '----> draw ploting area for raw data
            xtScale(i + 1).Text = Math.Round(StartAngle + (ScanRange / 10) * i, 2) '----> draw ploting area for raw data
        Next
        For i As Integer = 0 To 10
            ' A second set of X and Y labels gets the same values as the first.
            bxbScale(i + 1).Text = Math.Round(StartAngle + (ScanRange / 10) * i, 2) '----> draw ploting area for raw data
            txtScale(i + 1).Text = Math.Round(StartAngle + (ScanRange / 10) * i, 2) '----> draw ploting area for raw data
        Next
        For i As Integer = 0 To 10
            ylScale(i + 1).Text = Math.Round((YmaxPublic / 10) * i, 0) '----> draw ploting area for raw data
            yrScale(i + 1).Text = Math.Round((YmaxPublic / 10) * i, 0)
        Next
        For i As Integer = 0 To 10
            lylScale(i + 1).Text = Math.Round((YmaxPublic / 10) * i, 0) '----> draw ploting area for raw data
            ryrScale(i + 1).Text = Math.Round((YmaxPublic / 10) * i, 0)
        Next
        Form1.PictureBox1.Image = Nothing
        On Error GoTo line_error
        ' The Exit For stops at i = LimitX - 1 = nS, so the segments join point 1 through point
        ' nS.
        For i As Integer = 1 To LimitX
            If LimitX = i + 1 Then Exit For
            x1 = Angle(i) / Xdivision - Angle(1) / Xdivision
            y1 = rawCPS(i) / Ydivision
            x2 = Angle(i + 1) / Xdivision - Angle(1) / Xdivision
            y2 = rawCPS(i + 1) / Ydivision
            G1.DrawLine(drawPen1, x1, Form1.PictureBox1.Height - y1, x2, Form1.PictureBox1.Height - y2)
            sx1 = Angle(i) / Xdivision2 - Angle(1) / Xdivision2
            sy1 = rawCPS(i) / Ydivision2
            sx2 = Angle(i + 1) / Xdivision2 - Angle(1) / Xdivision2
            sy2 = rawCPS(i + 1) / Ydivision2
            G2.DrawLine(drawPen1, sx1, Form1.PictureBox2.Height - sy1, sx2, Form1.PictureBox2.Height - sy2)
        Next
        Form1.PictureBox1.Image = objBitmap1
        Form1.PictureBox2.Image = objBitmap2
        Form1.tStartAngle.Text = Math.Round(StartAngle, 4)
        Form1.tStopAngle.Text = Math.Round(EndAngle, 4)
        Form1.tStepSize.Text = Math.Round(StepSize, 4)
        Form1.tScanRange.Text = Math.Round(ScanRange, 4)
        Form1.tTotalSteps.Text = nS
        Form1.tDateTime.Text = Date.Now
        Exit Sub
line_error:
        ' Reached for any trapped error after the dialog, such as a failed XML load or a drawing
        ' error; the new bitmaps are then not put into the picture boxes.
        MessageBox.Show("Invalid filename or data entry", "Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Opens a smoothing or baseline file, chosen according to PlottingTask, and draws it on
    ''' PictureBox1 only. Records are used as stored, with no shErr shift and no recomputed
    ''' d-spacing.
    ''' </summary>
    Sub DrawForSmoBl()
        Dim TotalCounts As Integer
        Dim RWidth As Integer = Form1.PictureBox1.Width
        Dim RHeight As Integer = Form1.PictureBox1.Height
        Dim objBitmap1 As New Bitmap(RWidth, RHeight)
        Dim G1 As Graphics = Graphics.FromImage(objBitmap1)
        pSearchCounter = 0
        With Form1.OpenFileDialog1
            ' A PlottingTask other than these two leaves the dialog's filter and extension as they
            ' were last set.
            If PlottingTask = "Smoothing" Then
                .DefaultExt = "smo"
                .Filter = "Smoothing Data Files|*.smo|Raw Data Files|*.dat|BaseLine Data Files|*.bal|Text Files|*.txt"
                .Title = _Title
            End If
            If PlottingTask = "BaseLine" Then
                .DefaultExt = "bal"
                .Filter = "BaseLine Data Files|*.bal|Smoothing Data Files|*.smo|Raw Data Files|*.dat|Text Files|*.txt"
                .Title = _Title
            End If
            .FileName = ""
            If .ShowDialog = DialogResult.OK Then
                FileName = .FileName
                FileOpen(1, FileName, OpenMode.Input)
            Else
                Exit Sub
            End If
        End With
        ' Its records are angle, d-spacing and counts, so export writes the three columns.
        _FilterIndex = 3
        ' The first two records give StartAngle and StepSize, so the file must hold at least two.
        ' File #1 is then closed and reopened so the full read starts from the top.
        Input(1, Angle(1))
        Input(1, dSpacing(1))
        Input(1, rawCPS(1))
        Input(1, Angle(2))
        Input(1, dSpacing(2))
        Input(1, rawCPS(2))
        StartAngle = Angle(1)
        StepSize = Angle(2) - Angle(1)
        FileClose(1)
        LimitX = 0
        Dim cc As Integer
        cc = 1
        FileOpen(1, FileName, OpenMode.Input)
        ' Reads until Input fails at the end of the file. LimitX has already been raised for the
        ' failing pass, so three records leave it at 4, one past the last point.
        For i = 1 To 20000
            On Error GoTo cps_read_error
            LimitX = LimitX + 1
            Input(1, Angle(i))
            Input(1, dSpacing(i))
            Input(1, rawCPS(i))
            EndAngle = Angle(i)
            If rawCPS(cc) < rawCPS(i) Then cc = i
            TotalCounts = i
            nS = i
        Next
cps_read_error:
        FileClose(1)
        ' The read loop always ends on a read error; clearing it lets line_error below take the
        ' drawing errors.
        On Error GoTo -1
        Form1.Label26.Text = "Angle" & Space(3) & "d-Space" & Space(3) & "Counts"
        ReadAllData()
        Ymax = Form1.NumericUpDown3.Value
        YmaxPublic = Ymax
        ScanRange = EndAngle - StartAngle
        Xdivision = ScanRange / Form1.PictureBox1.Width
        Ydivision = Ymax / Form1.PictureBox1.Height
        For i As Integer = 0 To 10
            xbScale(i + 1).Text = Math.Round(StartAngle + (ScanRange / 10) * i, 2) '----> draw ploting area for raw data
            xtScale(i + 1).Text = Math.Round(StartAngle + (ScanRange / 10) * i, 2) '----> draw ploting area for raw data
        Next
        For i As Integer = 0 To 10
            ylScale(i + 1).Text = Math.Round((YmaxPublic / 10) * i, 0) '----> draw ploting area for raw data
            yrScale(i + 1).Text = Math.Round((YmaxPublic / 10) * i, 0)
        Next
        Form1.PictureBox1.Image = Nothing
        On Error GoTo line_error
        For i As Integer = 1 To LimitX
            If LimitX = i + 1 Then Exit For
            x1 = Angle(i) / Xdivision - Angle(1) / Xdivision
            y1 = rawCPS(i) / Ydivision
            x2 = Angle(i + 1) / Xdivision - Angle(1) / Xdivision
            y2 = rawCPS(i + 1) / Ydivision
            G1.DrawLine(drawPen1, x1, Form1.PictureBox1.Height - y1, x2, Form1.PictureBox1.Height - y2)
        Next

        Form1.PictureBox1.Image = objBitmap1
        Form1.tStartAngle.Text = Math.Round(StartAngle, 4)
        Form1.tStopAngle.Text = Math.Round(EndAngle, 4)
        Form1.tStepSize.Text = Math.Round(StepSize, 4)
        Form1.tScanRange.Text = Math.Round(ScanRange, 4)
        Form1.tTotalSteps.Text = nS

        Form1.tDateTime.Text = Date.Now
        Exit Sub
' Drawing errors end the sub here with no message, leaving PictureBox1 cleared.
line_error:

    End Sub
    ''' <summary>
    ''' Shows the whole text of the file named by FileName in the input box; ExportAsciiData also
    ''' sets FileName, to the file it writes.
    ''' </summary>
    Sub ReadAllData()
        Dim ss, data As String
        ss = FileName
        data = My.Computer.FileSystem.ReadAllText(ss)
        Form1.InputDataRichTextBox.Text = data
    End Sub

    ''' <summary>
    ''' Writes the loaded points 1 to LimitX - 1 to a chosen .dat file, one line per point.
    ''' </summary>
    Sub ExportAsciiData()
        Dim i As Integer
        Dim waitUntil As Double
        ' Busy-waits about one second on the seconds-since-midnight Timer, then lets the form
        ' handle pending events before the dialog opens.
        waitUntil = DateAndTime.Timer + 1
        ' Timer starts again from 0 at midnight, which also ends the wait.
        Do While DateAndTime.Timer < waitUntil And DateAndTime.Timer >= waitUntil - 1 'delay 1 second
        Loop
        Application.DoEvents()
        With Form1.SaveFileDialog1
            .DefaultExt = "dat"
            .Filter = "Data Files|*.dat"
            .Title = "XPLOT v8.21"
            Form1.SaveFileDialog1.FileName = ""
            If .ShowDialog = DialogResult.OK Then
                FileName = .FileName
                FileOpen(1, FileName, OpenMode.Output)
            Else
                Exit Sub
            End If
        End With
        ' The layout follows the filter of the last file opened, through DrawGraphRaw or
        ' DrawForSmoBl.
        If _FilterIndex = 1 Or _FilterIndex = 2 Then
            For i = 1 To LimitX - 1
                ' Rounds the shared array in place, so later plots and exports use the 4-decimal
                ' angles.
                Angle(i) = Math.Round(Angle(i), 4)
                Print(1, Angle(i), rawCPS(i), vbNewLine)
            Next
        End If
        ' These filters also write the d-spacing column; for smoothing and baseline files loaded
        ' by DrawGraphRaw, this holds the value computed from the angle.
        If _FilterIndex = 3 Or _FilterIndex = 4 Then
            For i = 1 To LimitX - 1
                Angle(i) = Math.Round(Angle(i), 4)
                Print(1, Angle(i), dSpacing(i), rawCPS(i), vbNewLine)
            Next
        End If
        FileClose(1)
    End Sub
End Module
