Option Explicit On
Imports System.Windows.Forms
Imports System.Math
Imports System.IO.File
Module startup_settings

    ''' <summary>
    ''' Module member, so callable anywhere without an instance; it only forwards the call.
    ''' </summary>
    Public Sub show_grid()
        set_label_arry.ShowGridInP1()
    End Sub

End Module
