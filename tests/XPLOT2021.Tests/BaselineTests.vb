''' <summary>
''' Each test drives baseline stripping through Form1 as a user would. It first picks a background
''' region with the graph's right-click menu at two pixel positions, then runs the stripping, which
''' writes a .bal file. The first test checks that file row by row. The second checks that a region
''' with only one end chosen is refused and its selection reset.
''' </summary>
Public Class BaselineTests

    ''' <summary>Right-click menu's Select Background Level at x, y on the graph.</summary>
    Private Sub SelectBackground(ByVal twoTheta As Double, ByVal y As Integer)
        ' The pixel x is (twoTheta - 20) / Xdivision because the imported scan starts at 20; CInt
        ' rounds it to the nearest pixel.
        Raise(Main1.PictureBox1, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, CInt((twoTheta - 20) / draw_graph.Xdivision), y, 0))
        Main1.mnuItemSelectBGL.PerformClick()
    End Sub

    <Fact>
    Public Sub OneRegionKeepsItsCountsLessTheLevelAndNoiseElsewhere()
        Run(Sub()
                Dim bal = Path.ChangeExtension(Imported(), "bal")
                ' The first click is 5 pixels above the bottom edge, so the expected background
                ' level is 5 * Ydivision counts.
                Dim level = 5 * draw_graph.Ydivision
                SelectBackground(24.5, Main1.PictureBox1.Height - 5)
                SelectBackground(25.5, 200)
                ' The region's ends are the angles at the chosen pixels, within one pixel of the aim.
                Dim left As Single = Field("PAL")(1), right As Single = Field("PAR")(1)
                Assert.InRange(left, 24.5 - draw_graph.Xdivision, 24.5 + draw_graph.Xdivision)
                Assert.InRange(right, 25.5 - draw_graph.Xdivision, 25.5 + draw_graph.Xdivision)
                ' This is queued before the clicks so the timer in App answers the save dialog
                ' that they open modally.
                Answer(FileDialog(bal))
                Main1.BaselineStrippingToolStripMenuItem.PerformClick()
                Assert.Equal(1, Main1.TabControl1.SelectedIndex)
                Main1.bBaseline.PerformClick()
                ' Val reads each space-separated field's leading number, giving 0 where there is
                ' none.
                Dim rows = File.ReadAllLines(bal).Select(Function(l) l.Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(v) CDbl(Val(v))).ToArray()).ToArray()
                ' There is one row per scan point: 501, as imported from 20 to 30 in 0.02 steps.
                Assert.Equal(501, rows.Length)
                For Each row In rows
                    ' The test compares as Single, like PAL and PAR, with the left end excluded
                    ' and the right end included.
                    If CSng(row(0)) > left And CSng(row(0)) <= right Then
                        ' Inside the region, counts less the level are allowed from 1 below up to
                        ' 3000 / 60 = 50 above; outside, only noise from 0 to 3000 / 40 - 1 = 74.
                        Assert.InRange(row(2), Counts(row(0)) - level - 1, Counts(row(0)) - level + 3000 / 60)
                    Else
                        Assert.InRange(row(2), 0, 3000 / 40 - 1)
                    End If
                Next
                ' The replot reads the .bal file back.
                Assert.Equal(CInt(rows(250)(2)), draw_graph.rawCPS(251))
            End Sub)
    End Sub

    <Fact>
    Public Sub ARegionOpenedAndNotClosedIsInvalidInput()
        Run(Sub()
                Imported()
                SelectBackground(24.5, 349)
                Main1.BaselineStrippingToolStripMenuItem.PerformClick()
                ' The message is answered with OK and the dialog after it with Cancel.
                Assert.Equal("Error!!! Invalid input. Can not proceed.", Said(Sub() Main1.bBaseline.PerformClick(), "OK", Sub(d) Press(d, "Cancel")))
                Assert.Equal(0, Field("BGSelect"))
            End Sub)
    End Sub
End Class
