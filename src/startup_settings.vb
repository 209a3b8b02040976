Option Explicit On
Imports System.Windows.Forms
Imports System.Math
Imports System.IO.File
Module startup_settings

    ''' <summary>
    ''' Module members are shared, so callers use show_grid without an instance.
    ''' </summary>
    Public Sub show_grid()
        set_label_arry.ShowGridInP1()
    End Sub

End Module
