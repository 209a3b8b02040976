' Menu and button handlers of the main form for plotting, smoothing, baselining and sizing X-ray
' diffraction scans. Import loads the scan through ImportData and draws it. It then sets
' FileNameWE, the loaded path without its last four characters. Smoothing and baseline write
' FileNameWE plus ".smo" or ".bal" from the draw_graph arrays, then redraw through DrawForSmoBl,
' so they need an import first. Baseline reads the region arrays PAL, PAR and PIL up to BGSelect
' and resets BGSelect to 0 when done. The other handlers switch tabs, print, export, and keep page
' orientation in My.Settings and default values in a settings file.
Option Strict Off
Option Explicit On

Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Standard Windows message numbers for the session-end query and for closing a window.
    ''' </summary>
    Shared WM_QUERYENDSESSION As Integer = &H11
    Shared WM_CLOSE As Integer = &H10

    ''' <summary>
    ''' Stores the number of each message the form receives in m_iMessage, then passes the message
    ''' on unchanged for normal handling.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        m_iMessage = m.Msg
        MyBase.WndProc(m)
    End Sub

    Private Sub ImportDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportDataToolStripMenuItem.Click


        'Import Data Into Array
        graph_printing.ShowGrid = True
        ImportData.ImportDataCPS()


        ' With these two states fixed here, the raw branch below runs and the custom branch does
        ' not.
        CheckBox1.CheckState = CheckState.Checked
        CheckBox2.CheckState = CheckState.Unchecked

        ' Reset to 3000 on every import.
        NumericUpDown3.Value = 3000

        'True value of the time constant to convert cps to counts
        delays.delay_s(2)
        ' Restores the print options that the Portrait and Landscape handlers save to My.Settings.
        CheckBox3.Checked = My.Settings.ChkBox3
        graph_printing.PageOrientation = My.Settings.pOrientation
        graph_printing.GraphDetails = My.Settings.gDetails

        ' Any error from here on jumps to the end, where it is shown, so no later step runs.
        On Error GoTo import_error
        ' DrawGraphRaw and later redraws read PlottingTask to know which data set is current.
        draw_graph.PlottingTask = "Raw"

        If CheckBox1.CheckState = CheckState.Checked Then
            '...draw the graph of raw data...
            draw_graph.DrawGraphRaw()
            ' kAlpha1 runs after each kind of plot.
            mouse_move_events.kAlpha1()
        End If

        If CheckBox2.CheckState = CheckState.Checked Then
            '...draw the graph of custom database...
            draw_graph.DrawGraphCustom()
            mouse_move_events.kAlpha1()
        End If

        On Error GoTo import_error
        ' A relative name, so the helper file goes in the current working directory; it is deleted
        ' once the base name is read.
        Dim chrs As String = "trim_chrs.dat"
        Dim str As Object
        Dim fileSystem As Object

        Const ForReading As Integer = 1
        Dim str1 As StreamWriter
        str1 = New StreamWriter(chrs)
        str1.WriteLine(draw_graph.FileName)
        str1.Close()
        Dim pathLength As Integer
        pathLength = draw_graph.FileName.Length
        Dim baseNameLength As Integer
        ' A path shorter than four characters makes baseNameLength negative, and the resulting
        ' error ends the import at import_error.
        baseNameLength = pathLength - 4

        ' The path is written out and read back through the Scripting.FileSystemObject COM object,
        ' taking baseNameLength characters; for "C:\scan1.dat" (12 characters) that is 8, giving
        ' "C:\scan1".
        fileSystem = CreateObject("Scripting.FileSystemObject")
        str = fileSystem.OpenTextFile(chrs, ForReading)

        FileNameWE = str.read(baseNameLength)
        str.Close()
        FileClose(1)

        ' Clears both picture boxes so no image from the previous scan stays behind the new plot.
        PictureBox1.BackgroundImage = Nothing
        PictureBox2.BackgroundImage = Nothing
        File.Delete(chrs)
        Exit Sub

import_error:
        ' The error is shown, so it is known that FileNameWE still names the last file taken in.
        ' A first import that was cancelled has no file and nothing to report.
        If draw_graph.FileName <> "" Then MsgBox(Err.Description, MsgBoxStyle.Critical, Title)
    End Sub

    Private Sub Smoothing_BarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmoothingToolStripMenuItem.Click
        TabControl1.SelectTab(0)
    End Sub

    Private Sub bSmoothing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSmoothing.Click
        ' FileType records that the last file written is a smoothed one.
        FileType = "smo"
        Dim FileLoc As String
        Dim cps4Smoo As Single
        Dim X, j, k, window, pointCount As Integer
        ' window is the number of consecutive points averaged into each output row.
        window = CType(smoFactor.Text, Integer)

        ' nS is the number of points in the loaded scan; rawCPS, Angle and dSpacing are read from
        ' index 1 to nS.
        pointCount = draw_graph.nS

        FileLoc = FileNameWE + ".smo"
        FileOpen(1, FileLoc, OpenMode.Output)

        'Write file for smoothing

        For X = 1 To pointCount
            ' Forward moving average: each row X gets the rounded mean of points X to X+window-1.
            ' With window 3 and counts 10, 20, 30, row X gets 20.
            If pointCount - X >= window Then
                cps4Smoo = 0
                For j = X To window + X - 1
                    cps4Smoo = cps4Smoo + draw_graph.rawCPS(j)
                Next j
                cps4Smoo = Math.Round(cps4Smoo / window, 0)
                ' Each row keeps the original angle and d-spacing and swaps in the averaged count.
                Print(1, draw_graph.Angle(X), draw_graph.dSpacing(X), cps4Smoo, vbCrLf)

            Else
                Exit For
            End If

        Next X

        ' The loop exits at X = nS-window+1. The last window rows all share one average of points
        ' X to nS, so the file still has nS rows.
        cps4Smoo = 0
        ' With nS 10 and window 3, rows 1 to 7 get their own averages, the loop stops at X 8, and
        ' rows 8, 9 and 10 all get the mean of points 8 to 10.
        For j = X To window + X - 1
            cps4Smoo = cps4Smoo + draw_graph.rawCPS(j)
        Next j
        cps4Smoo = Math.Round(cps4Smoo / window, 0)

        For k = X To window + X - 1
            Print(1, draw_graph.Angle(k), draw_graph.dSpacing(k), cps4Smoo, vbCrLf)
        Next k
        FileClose(1)

        ' DrawForSmoBl plots the smoothed data because PlottingTask is "Smoothing".
        draw_graph.PlottingTask = "Smoothing"
        draw_graph.DrawForSmoBl()
    End Sub

    Private Sub bBaseline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bBaseline.Click
        Dim bgSel, k2 As Single
        Dim FileLoc As String
        Dim cpsPre, cpsPst As Single
        Dim intPre, Intpst As Single

        ' The folder is created only when its drive exists; without the drive nothing is created
        ' and no error is raised.
        Dim fn As DirectoryInfo = New DirectoryInfo("D:\XPLOT v8.21")
        FileType = "bal"

        ' Seeds Rnd from the timer, so each run gives different noise in the baseline file.
        Randomize()
        If fn.Exists Then

        ElseIf fn.Root.Exists Then
            fn.Create()
        End If


        FileLoc = (FileNameWE & ".bal")

        ' Shows the output path to the user.
        tRemarks.Text = FileLoc

        '..if Baseline is to be drawn by Background Level
        Dim DataLast As Integer = 1
        Dim bgCountsNo As Integer

        bgCountsNo = CType(BackgroundLevel.Text, Integer)

        ' Noise scales: with YmaxPublic 1200 and a background level of 10, intPre is 30 and Intpst
        ' is 20.
        intPre = (draw_graph.YmaxPublic / (4 * bgCountsNo))
        Intpst = (draw_graph.YmaxPublic / (6 * bgCountsNo))
        FileOpen(1, FileLoc, OpenMode.Output)

        ' DataLast is not reset between regions, so each point is handled once, in scan order, by
        ' the first region it reaches.
        For bgSel = DataLast To BGSelect
            ' A region whose left limit is set but whose right limit is 0 stops the loop and goes
            ' to the message.
            If PAL(bgSel) > 0 And PAR(bgSel) = 0 Then
                GoTo invalid_input
            End If

            '..load data
            For DataLast = DataLast To draw_graph.nS
                If draw_graph.Angle(DataLast) <= PAL(bgSel) Then
                    ' Points up to the region's left limit get noise only, a whole number from 0
                    ' to intPre - 1.
                    cpsPre = Math.Abs(Int(intPre * Rnd()))
                    Print(1, draw_graph.Angle(DataLast), draw_graph.dSpacing(DataLast), cpsPre, vbCrLf)
                    draw_graph.ps_CPS(DataLast) = cpsPre
                End If

                '   ...store back ground (except the peaks)...
                If draw_graph.Angle(DataLast) > PAL(bgSel) And draw_graph.Angle(DataLast) <= PAR(bgSel) Then
                    ' Points inside the region keep their count, shifted by noise and lowered by
                    ' PIL; raw 100, Intpst 20, Rnd 0.5 and PIL 40 give Abs(100 + Int(10 - 40)) =
                    ' 70.
                    cpsPst = Math.Abs(draw_graph.rawCPS(DataLast) + Int((Intpst * Rnd()) - PIL(bgSel)))
                    Print(1, draw_graph.Angle(DataLast), draw_graph.dSpacing(DataLast), cpsPst, vbCrLf)
                    draw_graph.ps_CPS(DataLast) = cpsPst
                End If

                ' The first point past the right limit is left in DataLast, so the next region
                ' starts with it.
                If draw_graph.Angle(DataLast) > PAR(bgSel) Then GoTo NextPeak
            Next DataLast
NextPeak:
        Next bgSel

        ' Points after the last region get noise only; if the inner loop already reached nS,
        ' DataLast is nS + 1 and this loop does nothing.
        For k2 = DataLast To draw_graph.nS
            cpsPre = Math.Abs(Int(intPre * Rnd()))
            Print(1, draw_graph.Angle(k2), draw_graph.dSpacing(k2), cpsPre, vbCrLf)
            draw_graph.ps_CPS(k2) = cpsPre
        Next k2
        GoTo close_file

' After the message, control falls through to close_file, so the file is still closed and the
' graph still redrawn.
invalid_input:
        Dim msg As String
        msg = "Error!!! Invalid input. Can not proceed."
        MsgBox(msg, , "CalroVan Pakistan")

close_file:
        FileClose(1)
        ' With BGSelect at 0, the next baseline run skips the region loop and fills every point
        ' from 1 to nS with noise until new regions are chosen.
        BGSelect = 0
        draw_graph.PlottingTask = "BaseLine"
        draw_graph.DrawForSmoBl()

        ' Clears the peak/background state and turns the cross-hair off after a baseline run.
        pk_bg = ""
        Crosshr = "NO" 'for ploting cross-hair or not.

    End Sub

    Private Sub PeakSearch_BarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeakSearch_BarToolStripMenuItem.Click
        TabControl1.SelectTab(2)
    End Sub

    Private Sub Exit_BarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exit_BarToolStripMenuItem.Click
        Dim r As DialogResult

        ' MsgBox returns a MsgBoxResult; the comparison holds because both enumerations give Yes
        ' the value 6.
        r = MsgBox("Are you sure you want to close XPLOT v8.21 Application?", MsgBoxStyle.YesNo, "XPLOT v8.21")
        If r = DialogResult.Yes Then

            ProgressBar1.Visible = True
            ProgressBar1.Visible = True
            Dim i As Integer
            ' 200 steps of 10 ms show about two seconds of progress before closing.
            For i = 1 To 200
                delay_ms(10)
                Me.ProgressBar1.Value = i
            Next
            ProgressBar1.Visible = False
            ' Close other forms
            Form2.Dispose()
            Form3.Dispose()
            Form4.Dispose()
            Me.Dispose()

        Else
            Exit Sub
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every menu except Exit, and the tab control, start disabled; this handler does not
        ' enable them again.
        FileToolStripMenuItem.Enabled = False
        ViewToolStripMenuItem.Enabled = False
        EditToolStripMenuItem.Enabled = False
        ProcessesToolStripMenuItem.Enabled = False
        OptionsToolStripMenuItem.Enabled = False
        ToolsToolStripMenuItem.Enabled = False
        HelpToolStripMenuItem.Enabled = False
        Print_BarToolStripMenuItem.Enabled = False
        Exit_BarToolStripMenuItem.Enabled = True
        TabControl1.Enabled = False
        ' label_arry runs before the font loop below, which works on the label arrays from index 1
        ' to 72.
        label_arry()

        ' Integer values assigned to Text are converted implicitly, which Option Strict Off
        ' allows.
        tb_psWidth.Text = 5
        tb_psHeight.Text = 5

        ' TopMost keeps the login form in front of the main form.
        LoginForm1.Show()
        LoginForm1.TopMost = True

        'obtain some properties from last session
        mnuContextMenu_get()
        'Sub routine in startup_settings.vb...
        show_grid()


        For cou As Integer = 1 To 72
            set_label_arry.LAda(cou).Font = New Font("Verdana", 8, FontStyle.Regular)
            set_label_arry.LAdc(cou).Font = New Font("Verdana", 8, FontStyle.Regular)
            set_label_arry.LAdi(cou).Font = New Font("Verdana", 8, FontStyle.Regular)
            set_label_arry.LAds(cou).Font = New Font("Verdana", 8, FontStyle.Regular)
        Next cou

    End Sub

    Private Sub SavePeakSearchDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePeakSearchDataToolStripMenuItem.Click
        ExportData()

    End Sub

    Private Sub ModifyTitleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(8)
    End Sub

    Private Sub BaselineStrippingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaselineStrippingToolStripMenuItem.Click
        TabControl1.SelectTab(1)
    End Sub

    Private Sub XraySouceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XraySouceToolStripMenuItem.Click
        TabControl1.SelectTab(3)
    End Sub

    Private Sub ModifyXYScalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyXYScalesToolStripMenuItem.Click
        TabControl1.SelectTab(4)
    End Sub

    Private Sub PointersAndCrosshairsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointersAndCrosshairsToolStripMenuItem.Click
        TabControl1.SelectTab(5)
    End Sub

    Private Sub ExportGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportGraphToolStripMenuItem.Click
        ExportGraphAsImage()
    End Sub

    Private Sub ExportASCIIDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportASCIIDataToolStripMenuItem.Click
        ExportAsciiData()
    End Sub

    Private Sub MultipleGraphsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultipleGraphsToolStripMenuItem.Click
        Form2.Show()
    End Sub

    ''' <summary>
    ''' The bar and File menu items share this handler.
    ''' </summary>
    Private Sub PrintGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintGraph_BarToolStripMenuItem.Click, PrintGraph_FileToolStripMenuItem.Click
        without_details()
    End Sub

    Private Sub PrintGraphWithData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintGraphWithData_BarToolStripMenuItem.Click, PrintGraphWithData_FileToolStripMenuItem.Click
        with_details()
    End Sub

    Private Sub PortraitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortraitToolStripMenuItem.Click
        graph_printing.PageOrientation = "Portrait"
        ' Saved so the next import restores this orientation.
        My.Settings.pOrientation = graph_printing.PageOrientation
    End Sub

    Private Sub LandscapeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LandscapeToolStripMenuItem.Click
        graph_printing.PageOrientation = "Landscape"
        My.Settings.pOrientation = graph_printing.PageOrientation
    End Sub

    ''' <summary>
    ''' Shows the defaults that DrawGraphRaw reads (the angle shift, then the rounding digits of
    ''' XML angles) and writes the changed values back; a cancelled entry changes nothing.
    ''' </summary>
    Private Sub DefaultSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultSettingsToolStripMenuItem.Click
        Dim PathName As String = "C:\XRD\def_Settings.dat"
        Dim shift As Single = 0
        Dim digits As Integer = 4
        ' Without the file, the prompts offer a shift of 0 and 4 digits.
        If File.Exists(PathName) Then
            FileOpen(3, PathName, OpenMode.Input, OpenAccess.Read)
            Input(3, shift)
            Input(3, digits)
            FileClose(3)
        End If
        Dim newShift As String = InputBox("Angle shift (2-Theta) added to every imported angle:", "XPLOT v8.21", shift)
        If Not IsNumeric(newShift) Then Exit Sub
        ' Both answers are checked before the file is opened for writing, so cancelling either
        ' prompt leaves the existing file untouched.
        Dim newDigits As String = InputBox("Rounding digits for XML angles:", "XPLOT v8.21", digits)
        If Not IsNumeric(newDigits) Then Exit Sub
        ' CreateDirectory does nothing when the folder already exists.
        Directory.CreateDirectory(Path.GetDirectoryName(PathName))
        FileOpen(3, PathName, OpenMode.Output)
        ' WriteLine stores each value in the form that Input reads back above.
        WriteLine(3, CSng(newShift))
        WriteLine(3, CInt(newDigits))
        FileClose(3)
    End Sub

    ''' <summary>
    ''' Crystallite size of each peak in the peak table by Scherrer's equation,
    ''' D = 0.9 lambda / (FWHM in radians x cos theta).
    ''' </summary>
    Private Sub ParticleSizeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParticleSizeToolStripMenuItem1.Click
        Dim report As String = ""
        For index As Integer = 1 To 72
            ' The peak table is read from index 1 up to the first empty 2-Theta label.
            If set_label_arry.LAda(index).Text = "" Then Exit For
            Dim twoTheta As Single = set_label_arry.LAda(index).Text
            Dim fwhm As Single = set_label_arry.LAdi(index).Text
            ' Dividing by Radian turns the degree values into radians, and theta is half of
            ' 2-Theta; if lambda_alpha1 is 1.5406, a FWHM of 0.2 at 30 degrees gives about 411.2.
            Dim size As Double = 0.9 * lambda_alpha1 / (fwhm / Radian * Math.Cos(twoTheta / 2 / Radian))
            report = report & "2-Theta " & twoTheta & ":  D = " & Math.Round(size, 1) & " " & ChrW(197) & vbCrLf
        Next index
        ' An empty report means the first label was empty, so no sizes were computed.
        If report = "" Then report = "No peaks: run the Peak Search first."
        MsgBox(report, , "XPLOT v8.21")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' HelpText is rebuilt on every click before it is shown.
        HelpText = "File > Import Data File reads a scan (.dat, .xml, .smo or .bal) and plots it." & vbCrLf & _
            "Processes: Smoothing, Baseline / Stripping (right-click the graph to choose background regions, left then right) and Peak Search, each on its tab." & vbCrLf & _
            "View: Pointers and Crosshairs, Grid and Peak Labels." & vbCrLf & _
            "Options: X-ray Source, peak label Font / Color, graph Color Settings, Custom Plotting and Multiple Graphs." & vbCrLf & _
            "File: Export Graph (image), Export ASCII Data, Save Peak Search Data, Page Setup and Print."
        MsgBox(HelpText, , "XPLOT v8.21")
    End Sub

End Class
