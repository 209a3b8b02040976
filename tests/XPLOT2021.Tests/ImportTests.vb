''' <summary>
''' These tests import scan files through Form1 and check the draw_graph arrays, the form's text
''' fields and the chosen tab. A .dat scan and a small XML scan are read in, and a file of words
''' clears the arrays. A missing def_Settings.dat stops the import with a message, and the file is
''' restored afterwards because every test shares one running program and folder.
''' </summary>
Public Class ImportTests

    <Fact>
    Public Sub ImportsADatFileAndPlotsIt()
        Run(Sub()
                Dim fileName = Imported()
                ' 20 to 30 in steps of 0.02 gives (30 - 20) / 0.02 + 1 = 501 points.
                Assert.Equal(501, draw_graph.nS)
                Assert.Equal(20.0F, draw_graph.Angle(1))
                ' rawCPS is 1-based, so point 251 is at 20 + 250 * 0.02 = 25.
                Assert.Equal(Counts(25), draw_graph.rawCPS(251))
                ' Point 1 is at 2-theta 20, so theta is 10 degrees and d = lambda / 2 / sin(10),
                ' rounded to 5 places.
                Assert.Equal(Math.Round(draw_graph.lambda_alpha1 / 2 / Math.Sin(10 / draw_graph.Radian), 5), draw_graph.dSpacing(1), 5)
                Assert.Equal({"20", "30", "0.02", "10", "501"}, {Main1.tStartAngle.Text, Main1.tStopAngle.Text, Main1.tStepSize.Text, Main1.tScanRange.Text, Main1.tTotalSteps.Text})
                Assert.Equal("scan.dat", Main1.tFileName.Text)
                Assert.StartsWith("20.00, 50", Main1.InputDataRichTextBox.Text)
                Assert.Equal(4, Main1.TabControl1.SelectedIndex)
                Assert.NotNull(Main1.PictureBox1.Image)
                Assert.NotNull(Main1.PictureBox2.Image)
                ' FileNameWE is the path without its last four characters, here ".dat".
                Assert.Equal(fileName.Substring(0, fileName.Length - 4), Field("FileNameWE"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ImportsAnXmlFileWithItsAnglesRounded()
        Run(Sub()
                LogIn()
                Dim fileName = Path.Combine(Folder, "scan.xml")
                File.WriteAllText(fileName, "<file><intensity X=""30.123456"" Y=""2.96"" T=""1"" cps=""120""/><intensity X=""30.143456"" Y=""2.95"" T=""1"" cps=""340""/><intensity X=""30.163456"" Y=""2.94"" T=""1"" cps=""90""/></file>")
                Import(fileName, 2)
                Assert.Equal(3, draw_graph.nS)
                ' Angles are rounded to 4 decimals: 30.123456 becomes 30.1235.
                Assert.Equal(30.1235F, draw_graph.Angle(1))
                ' The second intensity's cps attribute, 340, becomes rawCPS(2).
                Assert.Equal(340, draw_graph.rawCPS(2))
                Assert.Equal("XML Data Format", Main1.Label26.Text)
                Assert.Equal("3", Main1.tTotalSteps.Text)
                ' An intensity without its counts is reported.
                File.WriteAllText(fileName, "<file><intensity X=""30.1"" Y=""2.96"" T=""1""/></file>")
                Answer(FileDialog(fileName))
                Assert.Equal("Invalid filename or data entry", Said(Sub() Main1.ImportDataToolStripMenuItem.PerformClick(), "OK"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AFileThatIsNotNumbersLeavesTheArraysEmpty()
        Run(Sub()
                Imported()
                Dim fileName = Path.Combine(Folder, "words.dat")
                File.WriteAllLines(fileName, {"angle, counts", "twenty, fifty"})
                Import(fileName)
                ' The earlier import had set Angle(1) to 20, so these zeros show that the arrays
                ' are cleared rather than left as they were.
                Assert.Equal(0, draw_graph.nS)
                Assert.Equal(0.0F, draw_graph.Angle(1))
                Assert.Equal(0, draw_graph.rawCPS(251))
                Assert.Equal("0", Main1.tTotalSteps.Text)
                ' Without the settings file the import stops and says why.
                Dim settings = Path.Combine(Folder, "C:", "XRD", "def_Settings.dat")
                File.Move(settings, settings & ".away")
                ' Finally puts the settings file back even when the assertion fails, so later
                ' tests still find it.
                Try
                    Assert.Contains("def_Settings.dat", Said(Sub() Main1.ImportDataToolStripMenuItem.PerformClick(), "OK"))
                Finally
                    File.Move(settings & ".away", settings)
                End Try
            End Sub)
    End Sub
End Class
