''' <summary>
''' Moves the mouse over the graph of the imported scan with the pointer and crosshair boxes ticked,
''' then checks the readout labels, the line positions kept in mouse_move_events and the saved box
''' settings. Both tests end on the uncheck button, which clears the boxes they ticked.
''' </summary>
Public Class PointerTests

    ''' <summary>The mouse over 2-theta 25.005 after an import: the three columns by Bragg's law.</summary>
    <Fact>
    Public Sub PointersShowTheSameDSpacingForEachWavelength()
        Run(Sub()
                Imported()
                Main1.PointersAndCrosshairsToolStripMenuItem.PerformClick()
                For Each box In {Main1.CheckBox3, Main1.CheckBox6, Main1.CheckBox4}
                    Tick(box, True)
                Next
                ' Dividing by Xdivision turns the 5.005 degrees past the start at 20 into the
                ' pixel over 2-theta 25.005.
                Dim x = CInt(5.005 / draw_graph.Xdivision)
                Raise(Main1.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, x, 100, 0))
                Dim d = draw_graph.lambda_alpha1 / 2 / Math.Sin(25 / draw_graph.Radian / 2)
                ' The readout snaps to the nearest sample, 25, and shows its 1050 counts.
                Assert.Equal("25", Main1.lbl_Ka1_tt.Text)
                Assert.Equal(Counts(25).ToString(), Main1.lbl_Ka1_cps.Text)
                ' The K-alpha1, K-alpha2 and K-beta columns all show the d-spacing of that point,
                ' to 5 places.
                Assert.All({Main1.lbl_Ka1_d, Main1.lbl_Ka2_d, Main1.lbl_Kb_d}, Sub(l) Assert.Equal(Math.Round(d, 5), CDbl(l.Text), 5))
                ' The other two lines sit where Bragg's law puts the same d for their wavelengths:
                ' 2 asin(lambda / 2d), converted to degrees.
                Dim ka2 = 2 * Math.Asin(draw_graph.lambda_alpha2 / 2 / d) * draw_graph.Radian
                Dim kb = 2 * Math.Asin(draw_graph.lambda_beta / 2 / d) * draw_graph.Radian
                Assert.Equal(Math.Round(ka2, 4).ToString(), Main1.lbl_Ka2_tt.Text)
                Assert.Equal(Math.Round(kb, 4).ToString(), Main1.lbl_Kb_tt.Text)
                ' The K-beta counts are read at the sample nearest its angle, rounded to the 0.02
                ' step from 20.
                Assert.Equal(Counts(20 + Math.Round((kb - 20) / 0.02) * 0.02).ToString(), Main1.lbl_Kb_cps.Text)
                ' The pixel of the move is kept in the private field pb1_x1.
                Assert.Equal(x, Field("pb1_x1"))
                ' The K-Beta box drives the K-Beta pointer: off, its column clears and the others stay.
                Tick(Main1.CheckBox4, False)
                Assert.Equal("", Main1.lbl_Kb_tt.Text)
                ' A lineX of -1 marks a pointer line that is not drawn.
                Assert.Equal(-1, mouse_move_events.lineX(3))
                Assert.NotEqual("", Main1.lbl_Ka2_tt.Text)
                ' The K-alpha1 box's saved setting is still on.
                Assert.True(XPLOT_2021.My.MySettings.Default.ChkBox3)
                Main1.bUncheck.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub CrosshairsFollowTheBoxAndComeBackAfterRemoval()
        Run(Sub()
                Imported()
                Main1.PointersAndCrosshairsToolStripMenuItem.PerformClick()
                Tick(Main1.CheckBox5, True)
                Tick(Main1.CheckBox3, True)
                Raise(Main1.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 300, 100, 0))
                Assert.Equal("YES", mouse_move_events.Crosshr)
                ' The crosshair line follows the mouse at x 300, with two pixels allowed either
                ' way.
                Assert.InRange(mouse_move_events.lineX(1), 298, 302)
                Main1.rmv_crosshr_with_status()
                Assert.Equal("NO", mouse_move_events.Crosshr)
                ' Removing the crosshair parks its line at -1, and getting it back puts it at the
                ' last mouse position again.
                Assert.Equal(-1, mouse_move_events.lineX(1))
                Main1.getback_crosshr_with_status()
                Assert.Equal("YES", mouse_move_events.Crosshr)
                Assert.InRange(mouse_move_events.lineX(1), 298, 302)
                Main1.bUncheck.PerformClick()
                Assert.Equal("NO", mouse_move_events.Crosshr)
                Assert.False(Main1.CheckBox3.Checked Or Main1.CheckBox5.Checked)
                Assert.Equal("", Main1.lbl_Ka1_tt.Text)
                ' Unchecking also turns off the saved K-alpha1 setting.
                Assert.False(XPLOT_2021.My.MySettings.Default.ChkBox3)
            End Sub)
    End Sub
End Class
