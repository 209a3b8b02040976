Imports System.Drawing.Printing

''' <summary>
''' Prints through the preview dialog and renders the pages offscreen, then checks which document
''' was printed, the page count and orientation, the peak angles handed to the printout, and that a
''' zoomed plot leaves the page blank outside its frame.
''' </summary>
Public Class PrintTests

    ''' <summary>Print > Graph with Data, the preview answered; then its document's pages rendered.</summary>
    Private Function PreviewPages(ByVal item As ToolStripMenuItem) As PreviewPageInfo()
        Dim document As PrintDocument = Nothing
        ' The answer is set before the click: it takes the document the preview dialog is showing
        ' and closes the dialog without printing.
        Answer(Sub(d)
                   document = CType(d, PrintPreviewDialog).Document
                   d.Close()
               End Sub)
        item.PerformClick()
        ' A PreviewPrintController renders each page to an image in memory instead of sending it
        ' to a printer.
        Dim preview As New PreviewPrintController
        document.PrintController = preview
        document.Print()
        ' Returns one entry per printed page, each holding that page's rendered image.
        Return preview.GetPreviewPageInfo()
    End Function

    ''' <summary>How many pixels of the page in this area are not white.</summary>
    Private Function Inked(ByVal page As Bitmap, ByVal area As Rectangle) As Integer
        ' Counts the pixels in the area, column by column with GetPixel, whose colour is not pure
        ' white.
        Return Enumerable.Range(area.Left, area.Width).Sum(Function(x) Enumerable.Range(area.Top, area.Height).Count(Function(y) page.GetPixel(x, y).ToArgb() <> Color.White.ToArgb()))
    End Function

    <Fact>
    Public Sub GraphWithDataInPortraitPrintsOnePageWithThePeakTable()
        Run(Sub()
                Imported()
                PeakSearched()
                Main1.PortraitToolStripMenuItem.PerformClick()
                Dim pages = PreviewPages(Main1.PrintGraphWithData_BarToolStripMenuItem)
                ' Graph with Data prints pd1 with details and fits the peak table on a single
                ' portrait page.
                Assert.Equal("Yes", graph_printing.GraphDetails)
                Assert.Same(graph_printing.pd1, CType(graph_printing.ppd.Document, PrintDocument))
                Assert.Single(pages)
                ' Printing leaves the peak table labels as they were.
                Assert.Equal("25", set_label_arry.LAda(1).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub GraphInLandscapePrintsTheGraphPageAlone()
        Run(Sub()
                Imported()
                PeakSearched()
                Main1.LandscapeToolStripMenuItem.PerformClick()
                ' Choosing landscape stores the orientation in the user settings.
                Assert.Equal("Landscape", XPLOT_2021.My.MySettings.Default.pOrientation)
                graph_printing.PageOrientation = "Portrait"
                Imported()
                ' The next import reads the saved setting back over the field that was changed by
                ' hand.
                Assert.Equal("Landscape", graph_printing.PageOrientation)
                PeakSearched()
                Dim pages = PreviewPages(Main1.PrintGraph_FileToolStripMenuItem)
                Assert.Equal("None", graph_printing.GraphDetails)
                Assert.Same(graph_printing.pd2, CType(graph_printing.ppd.Document, PrintDocument))
                Assert.Single(pages)
                ' Printing the graph alone uses pd2 with no details on one landscape page, and its
                ' peak angles come from the last search.
                Assert.True(graph_printing.pd2.DefaultPageSettings.Landscape)
                Assert.Equal(25.0F, graph_printing.pkAngleNew(1))
                Assert.Equal("27.5", set_label_arry.LAda(2).Text)
                Main1.PortraitToolStripMenuItem.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub ASearchAfterOneWithMorePeaksKeepsItsOwnLastPeak()
        Run(Sub()
                LogIn()
                ' A three-peak scan with peaks at 21, 23 and 25 degrees, built in the same way as
                ' the default scan.
                Import(WriteDat("three.dat", Function(a) 50 + {21, 23, 25}.Sum(Function(p) CInt(Int(1000 * Math.Exp(-((a - p) / 0.1) ^ 2))))))
                PeakSearched()
                Main1.PortraitToolStripMenuItem.PerformClick()
                PreviewPages(Main1.PrintGraph_FileToolStripMenuItem)
                Main1.LandscapeToolStripMenuItem.PerformClick()
                PreviewPages(Main1.PrintGraph_FileToolStripMenuItem)
                ' After printing in both orientations, pkAngleNew holds the peaks in order, with
                ' 23 second.
                Assert.Equal(23.0F, graph_printing.pkAngleNew(2))
                Imported()
                PeakSearched()
                PreviewPages(Main1.PrintGraph_FileToolStripMenuItem)
                ' The later two-peak search overwrites the second entry with 27.5 instead of
                ' keeping 23.
                Assert.Equal({25.0F, 27.5F}, {graph_printing.pkAngleNew(1), graph_printing.pkAngleNew(2)})
                Main1.PortraitToolStripMenuItem.PerformClick()
                PreviewPages(Main1.PrintGraph_FileToolStripMenuItem)
                Assert.Equal({"25", "27.5", ""}, {set_label_arry.LAda(1).Text, set_label_arry.LAda(2).Text, set_label_arry.LAda(3).Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub AZoomedGraphIsDrawnInsideTheFrameOnly()
        Run(Sub()
                Imported()
                ' Sets a custom scale from 25 to 30 degrees and up to 3000 counts, so the points
                ' from 20 to 25 lie left of the frame.
                Raise(Main1.CheckBox2, "OnClick", EventArgs.Empty)
                Main1.NumericUpDown1.Value = 25
                Main1.NumericUpDown2.Value = 30
                Main1.NumericUpDown3.Value = 3000
                ' Left of the frame, at the height of the 50 counts before 25 degrees, the page is blank.
                Main1.PortraitToolStripMenuItem.PerformClick()
                Dim portrait As Bitmap = PreviewPages(Main1.PrintGraph_FileToolStripMenuItem)(0).Image
                ' The strip left of the frame holds no ink, in portrait and in landscape alike.
                Assert.Equal(0, Inked(portrait, New Rectangle(5, 495, 85, 14)))
                Main1.LandscapeToolStripMenuItem.PerformClick()
                Dim landscape As Bitmap = PreviewPages(Main1.PrintGraph_FileToolStripMenuItem)(0).Image
                Assert.Equal(0, Inked(landscape, New Rectangle(5, 699, 35, 14)))
                Main1.PortraitToolStripMenuItem.PerformClick()
                ' Clicking the auto box sets the scale back.
                Raise(Main1.CheckBox1, "OnClick", EventArgs.Empty)
            End Sub)
    End Sub
End Class
