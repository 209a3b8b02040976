Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' A VB array bound is the highest index, so each of these arrays holds 73 elements, indices 0
    ''' through 72.
    ''' </summary>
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
