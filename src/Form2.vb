' Lets the user fill four picture panes from image files, save a screen capture of Panel1 to disk,
' print an image scaled to Panel1's size, and close the form after a short progress animation.
' Each pane's double-click handler opens the same file dialog, loads the chosen file and disposes
' the image it replaces. Saving copies Panel1's on-screen pixels from the form's device context
' into memoryImage, which persists between saves and is disposed before each new capture, then
' encodes it in the format picked by the dialog's filter.
Imports System.Drawing.Printing
Imports System.Drawing.Imaging

Public Class Form2

    ''' <summary>
    ''' Raster operation passed to BitBlt in the save handler.
    ''' </summary>
    Const SRCCOPY = 13369376
    Private Declare Auto Function BitBlt Lib "gdi32.dll" Alias "BitBlt" (ByVal hdcDest As IntPtr, ByVal nXDest As Int32, ByVal nYDest As Int32, ByVal nWidth As Int32, ByVal nHeight As Int32, ByVal hdcSrc As IntPtr, ByVal nXSrc As Int32, ByVal nYSrc As Int32, ByVal dwRop As Int32) As Boolean

    Dim memoryImage As Bitmap
    Dim bmPublic As Image

    Public WithEvents pd1 As PrintDocument
    Public WithEvents pd2 As PrintDocument
    Dim STP As Single

    ''' <summary>
    ''' Cancelling the dialog returns early and leaves the pane's current image and label untouched.
    ''' </summary>
    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick

        STP = 43
        Me.OpenFileDialog1.Filter = "JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"
        Me.OpenFileDialog1.Title = "Open                Contoso Imaging"

        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            Dim Fname1 As String
            Fname1 = Me.OpenFileDialog1.FileName

            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            ' GDI+ keeps the file open for as long as this image is in use, so the pane's last
            ' image is disposed when a new one takes its place.
            Dim img As Image = Image.FromFile(Fname1)

            PictureBox1.Refresh()
            If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
            PictureBox1.Image = img
            Label1.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Same flow as the first pane: the new image is loaded before the old one is disposed, so a
    ''' failed load leaves the old image in place.
    ''' </summary>
    Private Sub PictureBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.DoubleClick
        STP = 43
        Me.OpenFileDialog1.Filter = "JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"
        Me.OpenFileDialog1.Title = "Open                Contoso Imaging"

        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            Dim Fname2 As String
            Fname2 = Me.OpenFileDialog1.FileName

            PictureBox2.SizeMode = PictureBoxSizeMode.CenterImage
            PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
            Dim img As Image = Image.FromFile(Fname2)

            PictureBox2.Refresh()
            If PictureBox2.Image IsNot Nothing Then PictureBox2.Image.Dispose()
            PictureBox2.Image = img
            Label2.Visible = False


        End If
    End Sub

    Private Sub PictureBox3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.DoubleClick
        STP = 43
        Me.OpenFileDialog1.Filter = "JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"
        Me.OpenFileDialog1.Title = "Open                Contoso Imaging"

        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            Dim Fname3 As String
            Fname3 = Me.OpenFileDialog1.FileName

            PictureBox3.SizeMode = PictureBoxSizeMode.CenterImage
            PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
            Dim img As Image = Image.FromFile(Fname3)

            PictureBox3.Refresh()
            If PictureBox3.Image IsNot Nothing Then PictureBox3.Image.Dispose()
            PictureBox3.Image = img
            Label3.Visible = False

        End If
    End Sub

    Private Sub PictureBox4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.DoubleClick
        STP = 43
        Me.OpenFileDialog1.Filter = "JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"
        Me.OpenFileDialog1.Title = "Open                Contoso Imaging"

        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            Dim Fname4 As String
            Fname4 = Me.OpenFileDialog1.FileName

            PictureBox4.SizeMode = PictureBoxSizeMode.CenterImage
            PictureBox4.SizeMode = PictureBoxSizeMode.StretchImage
            Dim img As Image = Image.FromFile(Fname4)

            PictureBox4.Refresh()
            If PictureBox4.Image IsNot Nothing Then PictureBox4.Image.Dispose()
            PictureBox4.Image = img
            Label4.Visible = False


        End If
    End Sub

    ''' <summary>
    ''' Captures what Panel1 currently shows, not its controls' source images, and writes that
    ''' capture to a file.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        Dim graph1 As Graphics
        graph1 = Me.CreateGraphics()
        If memoryImage IsNot Nothing Then memoryImage.Dispose()

        ' The bitmap takes its resolution from the form's graphics, and its size from Panel1.
        memoryImage = New Bitmap(Panel1.Width, Panel1.Height, graph1)
        Dim mg As Graphics
        mg = Graphics.FromImage(memoryImage)

        Dim dc1 As IntPtr
        Dim dc2 As IntPtr

        dc1 = graph1.GetHdc
        dc2 = mg.GetHdc

        ' Panel1's Location and Left are in its parent's coordinates, which line up with the form
        ' graphics' origin when the form is that parent.
        Dim Y As Integer = Panel1.Location.Y

        ' Copies a Panel1-sized rectangle from the form's surface, starting at the panel's corner,
        ' to the bitmap's top-left.
        BitBlt(dc2, 0, 0, Panel1.Width, Panel1.Height, dc1, Panel1.Left, Y, SRCCOPY)
        ' Each handle is released before its Graphics object is disposed.
        graph1.ReleaseHdc(dc1)
        mg.ReleaseHdc(dc2)
        mg.Dispose()
        graph1.Dispose()

        'file save
        Dim saveform As New SaveFileDialog

        Dim fs As System.IO.FileStream
        ' Add filters that only display .gif and .jpg and .bmp
        saveform.Filter = "JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"

        ' open title
        saveform.Title = "Save                Contoso Imaging"

        ' The Default file extension when saving a file
        saveform.DefaultExt = "jpg"

        saveform.ShowDialog()

        ' A cancelled dialog leaves FileName empty, so nothing is written; memoryImage still holds
        ' the capture.
        If saveform.FileName = "" Then
            Exit Sub
        Else

            fs = saveform.OpenFile

            ' FilterIndex counts from 1, so choosing "Bitmap Image" gives 2, then case 1, and the
            ' data is BMP whatever extension was typed.
            Select Case saveform.FilterIndex - 1
                Case 0
                    memoryImage.Save(fs, System.Drawing.Imaging.ImageFormat.Jpeg)
                Case 1
                    memoryImage.Save(fs, System.Drawing.Imaging.ImageFormat.Bmp)
                Case 2
                    memoryImage.Save(fs, System.Drawing.Imaging.ImageFormat.Gif)
            End Select
            fs.Close()

        End If

    End Sub



    ''' <summary>
    ''' Draws the image at the page's origin, scaled to Panel1's width and height, and ends the job
    ''' after this single page.
    ''' </summary>
    Private Sub pd1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd1.PrintPage
        e.Graphics.DrawImage(System.Drawing.Image.FromFile("e:\test.jpg"), 0, 0, Me.Panel1.Width, Me.Panel1.Height)
        e.HasMorePages = False
    End Sub

    Private Sub Exit_form2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exit_form2.Click


        Dim I As Integer
        ' Advances the bar one step per pass, so 100 passes of about 0.01 seconds each take
        ' roughly one second.
        For I = 1 To 100
            Dim t, n As Double
            t = DateAndTime.Timer
            n = t + 0.01
            ' Spins until Timer passes n; the second test ends the wait early if Timer drops back
            ' to zero at midnight.
            Do While DateAndTime.Timer < n And DateAndTime.Timer >= t

            Loop
            ' Lets the form repaint the bar between steps, since this loop blocks the UI thread.
            Application.DoEvents()
            ProgressBar1.Value = I
        Next I
        ProgressBar1.Visible = False
        ' Disposing the form closes it.
        Me.Dispose()

    End Sub
End Class
