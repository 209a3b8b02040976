' Builds a print preview of the graph, either with or without its details. with_details and
' without_details store a GraphDetails flag, create fresh pd1 and pd2 documents, configure the
' shared preview dialog, and show pd1 if PageOrientation is "Portrait" or pd2 if it is
' "Landscape". PageOrientation must be set before either call; any other value opens no dialog.
' pd1's BeginPrint resets PageNumber and zeroes the margins before each render.
Option Explicit On

Imports System.Drawing.Printing
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Runtime.CompilerServices

Partial Module graph_printing

    Public WithEvents pd1 As PrintDocument
    Public WithEvents pd2 As PrintDocument
    Public PageNumber As Integer
    Public GraphDetails As String
    Public PageOrientation As String
    ''' <summary>
    ''' Created once and reused by every preview call, while the documents it shows are replaced on
    ''' each call.
    ''' </summary>
    Public ppd As PrintPreviewDialog = New PrintPreviewDialog
    Public ShowGrid As Boolean
    Public pnPublic As Integer
    Public task_peak_search As Boolean


    ''' <summary>
    ''' A bound of 1000 gives indices 0 to 1000, so each of these arrays holds 1001 elements.
    ''' </summary>
    Public ae(1000) As Single
    Public sg(1000) As Single
    Public ct(1000) As Integer

    ''' <summary>
    ''' A bound of 72 gives 73 elements, indices 0 to 72.
    ''' </summary>
    Public pW(72) As Single
    Public wL(72) As Integer
    Public wR(72) As Integer

    ' Peak table kept by the landscape peak search, sized like its local pk arrays.
    Public pkAngleNew(1000), pkSpNewPublic(1000), pkHWDPublic(1000) As Single
    Public pkCpsPublic(1000), pkWL(1000), pkWR(1000) As Integer
    ' Characters skipped at the start of printed label texts (Mid$(text, portraitSkip + 1)).
    Dim portraitSkip, landscapeSkip As Integer


    Public Sub with_details()

        GraphDetails = "Yes"

        ' Assigning new instances to the WithEvents fields attaches the Handles methods to the new
        ' documents, so each preview starts from default page settings.
        pd1 = New PrintDocument
        pd2 = New PrintDocument

        delay_s(2)

        ppd.ShowInTaskbar = True
        ppd.MinimizeBox = True
        ppd.PrintPreviewControl.Zoom = 0.75
        ppd.WindowState = FormWindowState.Maximized
        ppd.TopMost = True

        Try
            ' This is an exact string comparison, so "portrait" in lower case matches neither
            ' branch.
            If PageOrientation = "Portrait" Then
                pd1.DefaultPageSettings.Landscape = False
                ppd.Document = pd1
                ppd.ShowDialog()
            End If
            If PageOrientation = "Landscape" Then
                pd2.DefaultPageSettings.Landscape = True
                ppd.Document = pd2
                ppd.ShowDialog()
            End If

        Catch ex As Exception
            ' Exceptions raised while showing the preview end up here, and the user sees one fixed
            ' message.
            MsgBox("An error occurred while trying to load the document for Print Preview. Make sure you currently have access to a printer. A printer must be connected and accessible for Print Preview to work.", , Form1.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as with_details, except that GraphDetails is set to "None".
    ''' </summary>
    Public Sub without_details()
        GraphDetails = "None"

        pd1 = New PrintDocument
        pd2 = New PrintDocument

        delay_s(2)

        ppd.ShowInTaskbar = True
        ppd.MinimizeBox = True
        ppd.PrintPreviewControl.Zoom = 0.75
        ppd.WindowState = FormWindowState.Maximized
        ppd.TopMost = True

        Try
            If PageOrientation = "Portrait" Then
                pd1.DefaultPageSettings.Landscape = False
                ppd.Document = pd1
                ppd.ShowDialog()
            End If
            If PageOrientation = "Landscape" Then
                pd2.DefaultPageSettings.Landscape = True
                ppd.Document = pd2
                ppd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("An error occurred while trying to load the document for Print Preview. Make sure you currently have access to a printer. A printer must be connected and accessible for Print Preview to work.", , Form1.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Raised at the start of each render, so every preview starts counting pages from zero.
    ''' </summary>
    Private Sub pd1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles pd1.BeginPrint
        ' This event is raised before the System.Drawing.Printing.PrintDocument.PrintPage event is raised.
        ' Set pd1.OriginAtMargins to True before pd1.PrintPage is called.

        PageNumber = 0

        ' set the origin of where the report will print to top left
        ' i.e (0,0) point. the extreme top left of the paper
        pd1.OriginAtMargins = True
        pd1.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)

    End Sub
End Module
