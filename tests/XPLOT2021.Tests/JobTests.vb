''' <summary>
''' Drives the main form's analysis jobs on a small imported scan by clicking menu items and
''' buttons, then checks the files, labels, shared draw_graph fields and images those jobs leave
''' behind. Each test runs its steps inside Run. Most start from Imported, which logs in and loads
''' the 501-point scan with peaks at 25 and 27.5. The peak tests add PeakSearched, whose table only
''' fills during the paint. Each dialog's answer is set with Answer before the click that opens that
''' dialog.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub SmoothingWritesTheMovingAverageAndReplotsIt()
        Run(Sub()
                Dim smo = Path.ChangeExtension(Imported(), "smo")
                ' rawCPS is copied before smoothing because the replot writes the smoothed counts
                ' back into it; 502 entries cover index 0 plus the 501 points counted from 1, so
                ' index 251 is 2-theta 25.00.
                Dim raw = draw_graph.rawCPS.Take(502).ToArray()
                Main1.SmoothingToolStripMenuItem.PerformClick()
                Main1.smoFactor.Text = "3"
                Answer(FileDialog(smo))
                Main1.bSmoothing.PerformClick()
                ' Each line of the .smo file is split on spaces into numbers: column 0 is the
                ' angle and column 2 the smoothed counts.
                Dim rows = File.ReadAllLines(smo).Select(Function(l) l.Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(v) Val(v)).ToArray()).ToArray()
                Assert.Equal(501, rows.Length)
                ' Row 249 is the 250th point, 2-theta 24.98, yet it holds the rounded mean of
                ' raw(250) to raw(252), so the window of factor 3 starts at the point rather than
                ' centring on it; here that is (1010 + 1050 + 1010) / 3 = 1023.
                Assert.Equal(Math.Round((raw(250) + raw(251) + raw(252)) / 3.0, 0), rows(249)(2))
                ' Row 250 sits at 2-theta 25 exactly, so the angles keep their 0.02 step from 20
                ' and are not moved by the smoothing.
                Assert.Equal(25.0, rows(250)(0), 4)
                ' After smoothing, the plotted rawCPS(250) equals file row 249, so the replot
                ' reads the file back with row k landing at index k + 1, and nS stays at 501.
                Assert.Equal(CInt(rows(249)(2)), draw_graph.rawCPS(250))
                Assert.Equal(501, draw_graph.nS)
            End Sub)
    End Sub

    <Fact>
    Public Sub PeakSearchFillsTheTableAndLabelsShowAndHide()
        Run(Sub()
                Imported()
                PeakSearched()
                ' Two peaks fill the first two rows of the table and the third row stays empty.
                Assert.Equal({"25", "27.5", ""}, {set_label_arry.LAda(1).Text, set_label_arry.LAda(2).Text, set_label_arry.LAda(3).Text})
                ' The d-spacing label follows Bragg's law, d = lambda / (2 sin theta), with theta
                ' half of 25 degrees and Radian dividing degrees into radians, rounded to 3
                ' places.
                Assert.Equal(Math.Round(draw_graph.lambda_alpha1 / 2 / Math.Sin(12.5 / draw_graph.Radian), 3).ToString(), set_label_arry.LAds(1).Text)
                ' The counts at the 25 peak are 50 + 1000 = 1050, the scan's value at its centre.
                Assert.Equal(Counts(25).ToString(), set_label_arry.LAdc(1).Text)
                ' LAdi is the peak width: the Gaussian exp(-((a - 25) / 0.1)^2) has a full width
                ' at half maximum of 2 × 0.1 × sqrt(ln 2) ≈ 0.167, inside 0.1 to 0.2.
                Assert.InRange(CDbl(set_label_arry.LAdi(1).Text), 0.1, 0.2)
                Main1.HidePeakLabelsToolStripMenuItem.PerformClick()
                ' Hiding the labels sets pSearchCounter to 0, and showing them sets it back to 1.
                Assert.Equal(0, draw_graph.pSearchCounter)
                Main1.ShowPeakLabelsToolStripMenuItem.PerformClick()
                Assert.Equal(1, draw_graph.pSearchCounter)
                Main1.FontPeakLabels_BarToolStripMenuItem.PerformClick()
                ' The image is cleared first so that the OK on the font panel is seen to redraw
                ' the graph.
                Main1.PictureBox1.Image = Nothing
                Main1.bpanel3OK.PerformClick()
                Assert.NotNull(Main1.PictureBox1.Image)
                ' However often it is clicked, each paint runs the search once.
                Dim key = GetType(Control).GetField("PaintEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
                ' The paint handlers are read from the component's non-public event list by
                ' reflection, keyed by Control's static PaintEvent object.
                Dim events As ComponentModel.EventHandlerList = GetType(ComponentModel.Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Main1.PictureBox1)
                Assert.Single(events(key).GetInvocationList().Where(Function(d) d.Method.Name = "PictureBox1_Paint"))
                ' A peak among the samples left over after the last full bin is found too.
                Main1.tb_psWidth.Text = "30"
                PeakSearched()
                Main1.tb_psWidth.Text = "5"
                Assert.Equal({"25", "27.5", ""}, {set_label_arry.LAda(1).Text, set_label_arry.LAda(2).Text, set_label_arry.LAda(3).Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub SavePeakSearchDataWritesTheReport()
        Run(Sub()
                Imported()
                PeakSearched()
                Main1.tSample.Text = "Quartz"
                Dim report = Path.Combine(Folder, "report.txt")
                Answer(FileDialog(report, "Save"))
                Main1.SavePeakSearchDataToolStripMenuItem.PerformClick()
                Dim text = File.ReadAllText(report)
                Assert.Contains("Sample Name: Quartz", text)
                Assert.Contains("Start Angle: 20", text)
                Dim rows = text.Split({vbCrLf}, StringSplitOptions.None).Where(Function(l) l.StartsWith(Space(17) & "2")).ToArray()
                Assert.Equal(2, rows.Length)
                Assert.StartsWith(Space(17) & "25 ", rows(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub CustomPlottingPlotsTheChosenRangeAndResetReturnsToTheScan()
        Run(Sub()
                Imported()
                Main1.ModifyXYScalesToolStripMenuItem.PerformClick()
                Raise(Main1.CheckBox2, "OnClick", EventArgs.Empty)
                Main1.NumericUpDown1.Value = 22
                Main1.NumericUpDown2.Value = 28
                Main1.NumericUpDown3.Value = 1500
                Main1.PlotCustom.PerformClick()
                Assert.Equal({"22", "28", "1500"}, {xbScale(1).Text, xbScale(11).Text, ylScale(11).Text})
                Raise(Main1.CheckBox1, "OnClick", EventArgs.Empty)
                Main1.PlotAuto.PerformClick()
                Assert.Equal({"20", "30", "3000"}, {xbScale(1).Text, xbScale(11).Text, ylScale(11).Text})
                Assert.Equal("10", Main1.tScanRange.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub XraySourceSetsTheWavelengths()
        Run(Sub()
                LogIn()
                Main1.XraySouceToolStripMenuItem.PerformClick()
                Main1.ComboBox5.SelectedItem = "Mo"
                ' Choosing Mo fills the three wavelength boxes and the source name, and also
                ' copies the values into draw_graph's Single fields.
                Assert.Equal({"0.7093", "0.71359", "0.63229", "Molybdenum"}, {Main1.tAlpha1.Text, Main1.tAlpha2.Text, Main1.tBeta.Text, Main1.tSource.Text})
                Assert.Equal({0.7093F, 0.71359F, 0.63229F}, {draw_graph.lambda_alpha1, draw_graph.lambda_alpha2, draw_graph.lambda_beta})
                Assert.Equal("(0.63229)", Main1.wBeta.Text)
                Main1.ComboBox5.SelectedItem = "Cu"
                ' Switching back to Cu puts the Cu K-alpha1 wavelength back into draw_graph.
                Assert.Equal(1.5406F, draw_graph.lambda_alpha1)
                ' A box cleared to type a new value keeps the last wavelength meanwhile.
                Main1.tAlpha1.Text = ""
                Assert.Equal(1.5406F, draw_graph.lambda_alpha1)
                ' The box is refilled with the Cu value so the form is left as it started.
                Main1.tAlpha1.Text = "1.5406"
            End Sub)
    End Sub

    <Fact>
    Public Sub ColorSettingsPanelButtonAndReset()
        Run(Sub()
                LogIn()
                Main1.Color_BarToolStripMenuItem.PerformClick()
                Main1.PictureBox1.BackColor = Color.Red
                ' The colour dialog is cancelled, so the background keeps the red set by the test.
                Answer(Sub(d) Press(d, "Cancel"))
                Main1.ccBackgroundL.PerformClick()
                Assert.Equal(Color.Red.ToArgb(), Main1.PictureBox1.BackColor.ToArgb())
                Main1.glH2.BackColor = Color.Red
                Main1.ccResetL.PerformClick()
                ' Reset returns the grid line colour to Lavender, whatever colour it had been set
                ' to.
                Assert.Equal(Color.Lavender, Main1.glH2.BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub GridShowsAndHidesAndClearGraphsEmptiesThePanes()
        Run(Sub()
                Imported()
                Main1.HideGridToolStripMenuItem.PerformClick()
                Assert.False(Main1.glH2.Visible)
                Main1.ShowGridToolStripMenuItem.PerformClick()
                ' Showing the grid makes both the horizontal and the vertical grid lines visible
                ' again.
                Assert.True(Main1.glH2.Visible And Main1.glY10.Visible)
                Main1.ClearGraphsToolStripMenuItem.PerformClick()
                ' Clearing the graphs removes the images of both picture boxes.
                Assert.Null(Main1.PictureBox1.Image)
                Assert.Null(Main1.PictureBox2.Image)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksAndNoKeepsTheProgramOpen()
        Run(Sub()
                LogIn()
                For Each item In {Main1.Exit_FileToolStripMenuItem, Main1.Exit_BarToolStripMenuItem}
                    ' Both Exit items show the same question, and answering No leaves the form
                    ' undisposed.
                    Assert.Equal("Are you sure you want to close XPLOT v8.21 Application?", Said(Sub() item.PerformClick(), "No"))
                    Assert.False(Main1.IsDisposed)
                Next
            End Sub)
    End Sub
End Class
