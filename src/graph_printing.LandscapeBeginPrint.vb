' Each time a pd2 print job starts, resets the page count and clears all margins before any page
' prints.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing


Partial Module graph_printing

   
    Private Sub pd2_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles pd2.BeginPrint
        PageNumber = 0
        pd2.OriginAtMargins = True
        ' With OriginAtMargins on, zero margins make drawing coordinates start at the page edge.
        pd2.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)


    End Sub

End Module
