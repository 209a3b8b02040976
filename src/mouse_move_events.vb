''' <summary>
''' The K-Alpha-1, K-Alpha-2 and K-Beta pointers and the crosshairs on the raw-data graph
''' (Form1.PictureBox1). Slot 1 of the arrays is K-Alpha-1, slot 2 K-Alpha-2 and slot 3 K-Beta.
''' </summary>
Module mouse_move_events
    Public Crosshr As String = "NO" 'for ploting cross-hair or not.
    Public pointerOn(3) As Boolean
    ' x of each pointer's line on PictureBox1, -1 while it has none.
    Public lineX() As Integer = {-1, -1, -1, -1}
    Public mouseX, mouseY As Integer
    Dim pointerPens() As Pen = {Pens.Black, Pens.Red, Pens.Blue, Pens.Green}

    Public Sub kAlpha1()
        My.Settings.ChkBox3 = Form1.CheckBox3.Checked
        SetPointer(1, Form1.CheckBox3.Checked, Form1.lbl_Ka1_tt, Form1.lbl_Ka1_d, Form1.lbl_Ka1_cps)
    End Sub

    Public Sub kAlpha2()
        SetPointer(2, Form1.CheckBox6.Checked, Form1.lbl_Ka2_tt, Form1.lbl_Ka2_d, Form1.lbl_Ka2_cps)
    End Sub

    Public Sub kBeta()
        SetPointer(3, Form1.CheckBox4.Checked, Form1.lbl_Kb_tt, Form1.lbl_Kb_d, Form1.lbl_Kb_cps)
    End Sub

    ''' <summary>Turns a pointer on or off; off clears its column and its line.</summary>
    Sub SetPointer(ByVal n As Integer, ByVal state As Boolean, ByVal ParamArray column() As Label)
        pointerOn(n) = state
        If Not state Then ClearPointer(n, column)
        Form1.PictureBox1.Invalidate()
    End Sub

    Sub ClearPointer(ByVal n As Integer, ByVal column() As Label)
        For Each l As Label In column
            l.Text = ""
        Next
        lineX(n) = -1
    End Sub

    ''' <summary>
    ''' The mouse at x, y over PictureBox1: the nearest point to the 2-theta under it, its
    ''' d-spacing and CPS go in the K-Alpha-1 column, and where that d-spacing falls for the
    ''' K-Alpha-2 and K-Beta wavelengths in theirs.
    ''' </summary>
    Public Sub MoveOverGraph(ByVal x As Integer, ByVal y As Integer)
        mouseX = x
        mouseY = y
        If nS > 0 Then
            Dim i As Integer = NearestPoint(Angle(1) + x * Xdivision)
            Dim d As Double = lambda_alpha1 / 2 / Math.Sin(Angle(i) / Radian / 2)
            ShowPointer(1, Angle(i), d, Form1.lbl_Ka1_tt, Form1.lbl_Ka1_d, Form1.lbl_Ka1_cps)
            ShowPointer(2, 2 * Math.Asin(lambda_alpha2 / 2 / d) * Radian, d, Form1.lbl_Ka2_tt, Form1.lbl_Ka2_d, Form1.lbl_Ka2_cps)
            ShowPointer(3, 2 * Math.Asin(lambda_beta / 2 / d) * Radian, d, Form1.lbl_Kb_tt, Form1.lbl_Kb_d, Form1.lbl_Kb_cps)
        End If
        Form1.PictureBox1.Invalidate()
    End Sub

    Sub ShowPointer(ByVal n As Integer, ByVal twoTheta As Double, ByVal d As Double, ByVal tt As Label, ByVal dSpace As Label, ByVal cps As Label)
        If Not pointerOn(n) Then Exit Sub
        ' No 2-theta has this d-spacing for a wavelength longer than 2d.
        If Double.IsNaN(twoTheta) Then
            ClearPointer(n, {tt, dSpace, cps})
            Exit Sub
        End If
        tt.Text = Math.Round(twoTheta, 4)
        dSpace.Text = Math.Round(d, 5)
        cps.Text = rawCPS(NearestPoint(twoTheta))
        lineX(n) = (twoTheta - Angle(1)) / Xdivision
    End Sub

    ''' <summary>Index of the scan point nearest to a 2-theta, within 1 to nS.</summary>
    Function NearestPoint(ByVal twoTheta As Double) As Integer
        Return Math.Max(1, Math.Min(nS, CInt((twoTheta - Angle(1)) / StepSize) + 1))
    End Function

    ''' <summary>Draws the shown pointers' lines and, while Crosshr is "YES", the crosshairs.</summary>
    Public Sub DrawLines(ByVal g As Graphics, ByVal width As Integer, ByVal height As Integer)
        For n As Integer = 1 To 3
            If pointerOn(n) And lineX(n) >= 0 Then g.DrawLine(pointerPens(n), lineX(n), 0, lineX(n), height)
        Next
        If Crosshr = "YES" Then
            g.DrawLine(Pens.Gray, 0, mouseY, width, mouseY)
            g.DrawLine(Pens.Gray, mouseX, 0, mouseX, height)
        End If
    End Sub

End Module
