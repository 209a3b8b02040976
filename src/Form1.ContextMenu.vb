Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim pL(72) As Control
    Dim PAL(72) As Single
    Dim PAR(72) As Single
    Dim PIL(72) As Single
    Dim BGSelect As Integer = 0 'Background Select
    Dim CPSPAL(72) As Integer
    Dim xP(72) As Single
    Dim yP(72) As Single
    Dim Title As String = "Sample Graphics"
    Public mnuContextMenu As System.Windows.Forms.ContextMenu = New System.Windows.Forms.ContextMenu()
    Public WithEvents mnuItemExit As New System.Windows.Forms.MenuItem
    Public WithEvents mnuItemSelectBGL As New System.Windows.Forms.MenuItem
    Dim var_exit As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The graph's right-click menu: Select Background Level chooses the regions that the
    ''' baseline strips, Exit ends the program.
    ''' </summary>
    Sub mnuContextMenu_get()
        mnuItemSelectBGL.Text = "Select Background Level"
        mnuItemExit.Text = "Exit"
        mnuContextMenu.MenuItems.AddRange(New MenuItem() {mnuItemSelectBGL, mnuItemExit})
        PictureBox1.ContextMenu = mnuContextMenu
    End Sub

    ''' <summary>
    ''' At the point where the menu was opened, the first choice of a pair opens a region (its
    ''' left angle and background level) and the second closes it (its right angle). Regions go
    ''' from left to right, at most 72.
    ''' </summary>
    Private Sub mnuItemSelectBGL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuItemSelectBGL.Click
        Dim x2Theta As Single = draw_graph.Angle(1) + pb1_x1 * draw_graph.Xdivision
        If BGSelect > 0 AndAlso PAR(BGSelect) = 0 Then
            PAR(BGSelect) = x2Theta
        ElseIf BGSelect < 72 Then
            BGSelect = BGSelect + 1
            PAL(BGSelect) = x2Theta
            PIL(BGSelect) = (PictureBox1.Height - pb1_y1) * draw_graph.Ydivision
            PAR(BGSelect) = 0
        End If
    End Sub

    Private Sub mnuItemExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuItemExit.Click
        Exit_FileToolStripMenuItem_Click(sender, e)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
