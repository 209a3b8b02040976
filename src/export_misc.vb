' Exports the plot shown on Form1 in two ways. ExportGraphAsImage hides the crosshair and copies
' the screen pixels of Panel1 into memoryImage with GDI BitBlt. It then saves that copy as JPEG,
' BMP or GIF and restores the crosshair whether the user saves or cancels. ExportData writes a
' text report with a header from Form1's text boxes, then one table row per filled label in the
' set_label_arry arrays, then the remarks. Both routines wait about one second and pump messages
' before opening a dialog.
Option Explicit On

Imports System.IO

Module export_misc


    Public GraphType As String

    ''' <summary>
    ''' Holds the most recent panel capture; it stays alive after the export and is disposed at the
    ''' start of the next capture.
    ''' </summary>
    Public memoryImage As Bitmap


    Public Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, _
    ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' Standard GDI raster operation that copies source pixels to the destination unchanged.
    ''' </summary>
    Public Const SRCCOPY As Integer = &HCC0020


    Public Sub ExportGraphAsImage()

        'remove crosshair

        Form1.rmv_crosshr_with_status()

        Dim memoryGraphics As Graphics
        Dim BM_dc As IntPtr
        Dim mem_dc As IntPtr
        Dim t0 As Double
        ' Timer counts seconds, so this spins about one second (or until Timer starts again from 0
        ' at midnight); DoEvents then handles pending messages, so the crosshair removal can be
        ' repainted before the screen is copied.
        t0 = DateAndTime.Timer
        Do While DateAndTime.Timer < t0 + 1 And DateAndTime.Timer >= t0
        Loop
        Application.DoEvents()
        ' The form's Graphics covers its client area, so Panel1.Left and Panel1.Top below serve
        ' directly as source coordinates inside it.
        memoryGraphics = Form1.CreateGraphics()
        If memoryImage IsNot Nothing Then memoryImage.Dispose()

        memoryImage = New Bitmap(Form1.Panel1.Width, Form1.Panel1.Height, memoryGraphics)

        Dim g2 As Graphics = Graphics.FromImage(memoryImage)
        ' Both device contexts must be released before their Graphics objects are disposed, which
        ' is why the release calls come before the Dispose calls.
        BM_dc = memoryGraphics.GetHdc
        mem_dc = g2.GetHdc
        'copy the panel area of the form into the bitmap using BitBlt
        BitBlt(mem_dc, 0, 0, Form1.Panel1.Width, Form1.Panel1.Height, BM_dc, Form1.Panel1.Left, Form1.Panel1.Top, SRCCOPY)
        memoryGraphics.ReleaseHdc(BM_dc)
        g2.ReleaseHdc(mem_dc)
        g2.Dispose()
        memoryGraphics.Dispose()

        Dim SaveFileDialog2 As SaveFileDialog = New SaveFileDialog()
        SaveFileDialog2.Filter = "JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"
        SaveFileDialog2.Title = "XPLOT v8.21"
        SaveFileDialog2.ShowDialog()
        ' The dialog starts with an empty FileName, so a cancel leaves it empty; both branches
        ' restore the crosshair.
        If SaveFileDialog2.FileName = "" Then
            Form1.getback_crosshr_with_status()
        Else

            Dim f As FileStream = CType(SaveFileDialog2.OpenFile(), FileStream)
            ' FilterIndex is 1-based and follows the order of the Filter entries, e.g. picking
            ' "Bitmap Image" gives 2 and saves BMP.
            Select Case SaveFileDialog2.FilterIndex
                Case 1
                    memoryImage.Save(f, Imaging.ImageFormat.Jpeg)
                Case 2
                    memoryImage.Save(f, Imaging.ImageFormat.Bmp)
                Case 3
                    memoryImage.Save(f, Imaging.ImageFormat.Gif)
                Case Else

            End Select

            f.Close()

            'now restore crosshair 

            Form1.getback_crosshr_with_status()

        End If
    End Sub

    Public Sub ExportData()

        Dim t0 As Double
        t0 = DateAndTime.Timer

        ' Same one-second wait and message pump as in ExportGraphAsImage.
        Do While DateAndTime.Timer < t0 + 1 And DateAndTime.Timer >= t0
        Loop
        Application.DoEvents()

        With Form1.SaveFileDialog1

            .DefaultExt = "txt"
            .Filter = "Text Files|*.txt"
            .Title = "XPLOT v8.21"
            ' Cleared so the dialog does not offer the name from the previous export.
            Form1.SaveFileDialog1.FileName = ""

            If .ShowDialog = DialogResult.OK Then

                FileName = .FileName
                ' OpenMode.Output creates the file or truncates an existing one, and file number 1
                ' is used by every Print below.
                FileOpen(1, FileName, OpenMode.Output)

            Else
                ' On cancel nothing is opened or written.
                Exit Sub
            End If

        End With

        Dim index As Int32

        Print(1, Space(2) & "Laboratory: " & Form1.lTitle_P1.Text & vbCrLf)
        Print(1, Space(2) & "________________________________________________________________________" & vbCrLf)
        Print(1, Space(2) & "Sample Name: " & Form1.tSample.Text & vbCrLf)
        Print(1, Space(2) & "Date & Time: " & Form1.tDateTime.Text & vbCrLf)
        Print(1, Space(2) & "Start Angle: " & Form1.tStartAngle.Text & vbCrLf)
        Print(1, Space(2) & "Stop Angle:  " & Form1.tStopAngle.Text & vbCrLf)
        Print(1, Space(2) & "Step Size:   " & Form1.tStepSize.Text & vbCrLf)
        Print(1, Space(2) & "Step Time / Second:   " & Form1.tStepTime.Text & vbCrLf)
        Print(1, Space(2) & "Wavelength (K-Alpha1, K-Alpha2, K-Beta):  " & Form1.wAlpha1.Text & ", " & Form1.wAlpha2.Text & ", " & Form1.wBeta.Text & vbCrLf)
        Print(1, Space(2) & "HV / mA:     " & Form1.tHVmA.Text & vbCrLf)
        Print(1, Space(2) & "Scan Range:  " & Form1.tScanRange.Text & vbCrLf)
        Print(1, Space(2) & "Total Steps: " & Form1.tTotalSteps.Text & vbCrLf)
        Print(1, Space(2) & "Operator:    " & Form1.tOperator.Text & vbCrLf)
        Print(1, Space(2) & "Incharge:    " & Form1.tInCharge.Text & vbCrLf)
        Print(1, Space(2) & "________________________________________________________________________" & vbCrLf)
        Print(1, Space(16) & "Angle" & Space(6) & "d-Spacing" & Space(6) & "CPS" & Space(11) & "FWHM" & vbCrLf)
        Print(1, Space(2) & "________________________________________________________________________" & vbCrLf)
        ' Rows stop at the first empty angle label, so at most 72 are written; if labels 1 to 5
        ' hold values and 6 is empty, five rows appear.
        For index = 1 To 72
            If set_label_arry.LAda(index).Text = "" Then Exit For
            ' TAB(18) starts the angle at column 18, and each bare TAB() moves to the next
            ' 14-column print zone.
            Print(1, TAB(18), set_label_arry.LAda(index).Text, TAB(), set_label_arry.LAds(index).Text, TAB(), set_label_arry.LAdc(index).Text, TAB(), set_label_arry.LAdi(index).Text, vbCrLf)
        Next index
        Print(1, Space(2) & "________________________________________________________________________" & vbCrLf)
        PrintLine(1)
        Print(1, Space(2) & "Remarks:     " & Form1.tRemarks.Text & vbCrLf)
        ' Closing releases file number 1 so the next export can open it again.
        FileClose(1)


    End Sub
End Module
