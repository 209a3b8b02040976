''' <summary>A small scan (2-theta 20 to 30, step 0.02) with peaks at 25 and 27.5, and its import.</summary>
Friend Module Scan
    Friend Function Counts(ByVal angle As Double) As Integer
        Return 50 + CInt(Int(1000 * Math.Exp(-((angle - 25) / 0.1) ^ 2))) + CInt(Int(600 * Math.Exp(-((angle - 27.5) / 0.1) ^ 2)))
    End Function

    Friend Function WriteDat(ByVal name As String, Optional ByVal peaks As Func(Of Double, Integer) = Nothing) As String
        If peaks Is Nothing Then peaks = AddressOf Counts
        Dim lines = Enumerable.Range(0, 501).Select(Function(i) (20 + i * 0.02).ToString("0.00", Globalization.CultureInfo.InvariantCulture) & ", " & peaks(20 + i * 0.02))
        Dim fileName = Path.Combine(Folder, name)
        File.WriteAllLines(fileName, lines)
        Return fileName
    End Function

    ''' <summary>File > Import Data File, the dialog answered with this file and file type.</summary>
    Friend Sub Import(ByVal fileName As String, Optional ByVal filterIndex As Integer = 1)
        Main1.OpenFileDialog1.FilterIndex = filterIndex
        Answer(FileDialog(fileName))
        Main1.ImportDataToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>Logs in and imports the small scan.</summary>
    Friend Function Imported() As String
        LogIn()
        Dim fileName = WriteDat("scan.dat")
        Import(fileName)
        Return fileName
    End Function

    ''' <summary>Peak Search tab, Search; the table fills in the paint.</summary>
    Friend Sub PeakSearched()
        Main1.PeakSearch_BarToolStripMenuItem.PerformClick()
        Main1.PeakSearch.PerformClick()
        Main1.PictureBox1.Refresh()
    End Sub
End Module
