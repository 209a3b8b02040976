Imports System.Drawing.Printing

Public Class PrintTests

    ''' <summary>Print > Graph with Data, the preview answered; then its document's pages rendered.</summary>
    Private Function PreviewPages(ByVal item As ToolStripMenuItem) As PreviewPageInfo()
        Dim document As PrintDocument = Nothing
        Answer(Sub(d)
                   document = CType(d, PrintPreviewDialog).Document
                   d.Close()
               End Sub)
        item.PerformClick()
        Dim preview As New PreviewPrintController
        document.PrintController = preview
        document.Print()
        Return preview.GetPreviewPageInfo()
    End Function

    <Fact>
    Public Sub GraphWithDataInPortraitPrintsOnePageWithThePeakTable()
        Run(Sub()
                Imported()
                Main1.PeakSearch_BarToolStripMenuItem.PerformClick()
                PeakSearched()
                Main1.PortraitToolStripMenuItem.PerformClick()
                Dim pages = PreviewPages(Main1.PrintGraphWithData_BarToolStripMenuItem)
                Assert.Equal("Yes", graph_printing.GraphDetails)
                Assert.Same(graph_printing.pd1, CType(graph_printing.ppd.Document, PrintDocument))
                Assert.Single(pages)
                Assert.Equal("25", set_label_arry.LAda(1).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub GraphInLandscapePrintsTheGraphAndTheDataPage()
        Run(Sub()
                Imported()
                Main1.PeakSearch_BarToolStripMenuItem.PerformClick()
                PeakSearched()
                Main1.LandscapeToolStripMenuItem.PerformClick()
                Assert.Equal("Landscape", XPLOT_2021.My.MySettings.Default.pOrientation)
                graph_printing.PageOrientation = "Portrait"
                Imported()
                Assert.Equal("Landscape", graph_printing.PageOrientation)
                Main1.PeakSearch_BarToolStripMenuItem.PerformClick()
                PeakSearched()
                Dim pages = PreviewPages(Main1.PrintGraph_FileToolStripMenuItem)
                Assert.Equal("None", graph_printing.GraphDetails)
                Assert.Same(graph_printing.pd2, CType(graph_printing.ppd.Document, PrintDocument))
                Assert.Equal(2, pages.Length)
                Assert.True(graph_printing.pd2.DefaultPageSettings.Landscape)
                Assert.Equal(25.0F, graph_printing.pkAngleNew(1))
                Assert.Equal("27.5", set_label_arry.LAda(2).Text)
                Main1.PortraitToolStripMenuItem.PerformClick()
            End Sub)
    End Sub
End Class
