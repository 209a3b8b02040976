''' <summary>
''' Covers the main form's File, Tools and Help menu items end to end. Exports are read back from
''' disk, re-imported and compared with draw_graph. The settings file is rewritten, and the next
''' import applies it. The Multiple Graphs form is opened, filled, saved and closed. Steps run in
''' order inside Run, and file dialogs, input boxes and message boxes are answered before the click
''' that opens them, several answers at once where one click opens more than one dialog.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub ExportAsciiDataWritesTheScanThatReimports()
        Run(Sub()
                Imported()
                Dim exported = Path.Combine(Folder, "exported.dat")
                Answer(FileDialog(exported, "Save"))
                Main1.ExportASCIIDataToolStripMenuItem.PerformClick()
                Dim rows = File.ReadAllLines(exported)
                Assert.Equal(501, rows.Length)
                ' The first row is 2-theta 20 with 50 counts, since both Gaussian peaks have
                ' decayed to nothing that far from their centres.
                Assert.Equal({20.0, 50}, rows(0).Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(v) Val(v)))
                ' Re-importing the export must give back the same 501 points, with index 251 at
                ' 2-theta 25 holding the peak's 1050 counts.
                Import(exported)
                Assert.Equal(501, draw_graph.nS)
                Assert.Equal(Counts(25), draw_graph.rawCPS(251))
                ' A smoothed scan, read back through the smoothing, keeps its d-spacing column.
                Main1.SmoothingToolStripMenuItem.PerformClick()
                Main1.smoFactor.Text = "1"
                Dim smoothed = Path.Combine(Folder, "smoothed.dat")
                ' The first answer names the .smo file the smoothing writes beside the export, and
                ' the second answers the save dialog of the export that follows.
                Answer(FileDialog(Path.ChangeExtension(exported, "smo")), FileDialog(smoothed, "Save"))
                Main1.bSmoothing.PerformClick()
                Main1.ExportASCIIDataToolStripMenuItem.PerformClick()
                Dim last = File.ReadAllLines(smoothed)(500).Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(v) Val(v)).ToArray()
                Assert.Equal(3, last.Length)
                Assert.Equal(draw_graph.dSpacing(501), last(1), 4)
                ' So does the last point of an XML scan.
                Dim xml = Path.Combine(Folder, "two.xml")
                File.WriteAllText(xml, "<file><intensity X=""30.1"" Y=""2.96"" T=""1"" cps=""120""/><intensity X=""30.12"" Y=""2.95"" T=""1"" cps=""340""/></file>")
                ' Filter index 2 picks the XML file type in the import dialog, and the export must
                ' then write one line for each of the two points.
                Import(xml, 2)
                Dim points = Path.Combine(Folder, "points.dat")
                Answer(FileDialog(points, "Save"))
                Main1.ExportASCIIDataToolStripMenuItem.PerformClick()
                Assert.Equal(2, File.ReadAllLines(points).Length)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExportGraphSavesThePanelAsAnImage()
        Run(Sub()
                Imported()
                Dim image = Path.Combine(Folder, "graph.jpg")
                ' Crosshairs are switched on so the test can see that exporting the image leaves
                ' them on afterwards.
                Tick(Main1.CheckBox5, True)
                Answer(FileDialog(image, "Save"))
                Main1.ExportGraphToolStripMenuItem.PerformClick()
                Using saved = Drawing.Image.FromFile(image)
                    ' The saved picture has Panel1's size and the JPEG format GUID.
                    Assert.Equal(Main1.Panel1.Size, saved.Size)
                    Assert.Equal(Imaging.ImageFormat.Jpeg.Guid, saved.RawFormat.Guid)
                End Using
                Assert.Equal("YES", mouse_move_events.Crosshr)
                Main1.PointersAndCrosshairsToolStripMenuItem.PerformClick()
                ' The pointers panel is opened so that its uncheck button can be pressed, which
                ' turns the crosshairs off again.
                Main1.bUncheck.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub DefaultSettingsWritesTheShiftThatTheNextImportApplies()
        Run(Sub()
                ' The settings file sits under Folder in a C:/XRD subfolder; its shipped text is
                ' kept so that Finally can put it back even when an assert fails.
                Dim settings = Path.Combine(Folder, "C:", "XRD", "def_Settings.dat")
                Dim shipped = File.ReadAllText(settings)
                Try
                    LogIn()
                    ' Cancelling the first input box leaves the file exactly as shipped.
                    Answer(Typed(Nothing))
                    Main1.DefaultSettingsToolStripMenuItem.PerformClick()
                    Assert.Equal(shipped, File.ReadAllText(settings))
                    ' The two answers become the file's two lines; with 0.5 as the first line, the
                    ' next import moves the scan's first angle from 20 to 20.5.
                    Answer(Typed("0.5"), Typed("3"))
                    Main1.DefaultSettingsToolStripMenuItem.PerformClick()
                    Assert.Equal({"0.5", "3"}, File.ReadAllLines(settings))
                    Imported()
                    Assert.Equal(20.5F, draw_graph.Angle(1))
                Finally
                    File.WriteAllText(settings, shipped)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub ParticleSizeGivesTheScherrerSizeOfEachPeak()
        Run(Sub()
                Imported()
                PeakSearched()
                Dim fwhm = CDbl(set_label_arry.LAdi(1).Text)
                ' Scherrer's equation, D = 0.9 lambda / (beta cos theta), with the width beta
                ' turned into radians and theta half of 25 degrees.
                Dim size = 0.9 * draw_graph.lambda_alpha1 / (fwhm / draw_graph.Radian * Math.Cos(25 / 2 / draw_graph.Radian))
                Dim message = Said(Sub() Main1.ParticleSizeToolStripMenuItem1.PerformClick(), "OK")
                ' The message starts with the 25 peak and its D rounded to one place, and it also
                ' lists the 27.5 peak.
                Assert.StartsWith("2-Theta 25:  D = " & Math.Round(size, 1), message)
                Assert.Contains("2-Theta 27.5:", message)
            End Sub)
    End Sub

    <Fact>
    Public Sub TBetaSetsTheKBetaWavelength()
        Run(Sub()
                Dim shipped = Main1.tBeta.Text
                Main1.tBeta.Text = "1.5"
                ' Typing in the K-beta box sets lambda_beta at once and echoes the value in
                ' brackets.
                Assert.Equal(1.5F, draw_graph.lambda_beta)
                Assert.Equal("(1.5)", Main1.wBeta.Text)
                ' The shipped text is put back so later steps see the original wavelength.
                Main1.tBeta.Text = shipped
            End Sub)
    End Sub

    <Fact>
    Public Sub MultipleGraphsLoadsAPaneAndSavesThePanel()
        Run(Sub()
                LogIn()
                ' Mono's file dialog can hang on closing while it makes thumbnails of the .jpg
                ' files it lists, so the dialogs list a folder that holds none.
                Dim panes = Directory.CreateDirectory(Path.Combine(Folder, "panes")).FullName
                Dim picture = Path.Combine(panes, "pane.jpeg")
                Using made As New Bitmap(40, 20)
                    made.Save(picture, Imaging.ImageFormat.Jpeg)
                End Using
                Main1.MultipleGraphsToolStripMenuItem.PerformClick()
                ' Form2 is the Multiple Graphs window opened by the click; its own file dialog is
                ' pointed at the folder that holds no .jpg files.
                Dim graphs = XPLOT_2021.My.MyProject.Forms.Form2
                graphs.OpenFileDialog1.InitialDirectory = panes
                Answer(FileDialog(picture))
                ' Double-clicking the pane opens the file dialog and loads the chosen picture into
                ' the pane.
                Raise(graphs.PictureBox1, "OnDoubleClick", EventArgs.Empty)
                Assert.NotNull(graphs.PictureBox1.Image)
                Dim saved = Path.Combine(panes, "panes.jpeg")
                Answer(FileDialog(saved, "Save"))
                graphs.SaveToolStripMenuItem.PerformClick()
                Using image = Drawing.Image.FromFile(saved)
                    ' Saving writes the whole panel of panes as a JPEG of Panel1's size.
                    Assert.Equal(graphs.Panel1.Size, image.Size)
                    Assert.Equal(Imaging.ImageFormat.Jpeg.Guid, image.RawFormat.Guid)
                End Using
                graphs.Exit_form2.PerformClick()
                ' Exit closes Form2 and disposes it.
                Assert.True(graphs.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpNamesTheImport()
        Run(Sub()
                LogIn()
                ' The help message must name the import menu path.
                Assert.Contains("File > Import Data File", Said(Sub() Main1.HelpToolStripMenuItem.PerformClick(), "OK"))
            End Sub)
    End Sub
End Class
