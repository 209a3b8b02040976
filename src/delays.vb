Module delays

    ''' <summary>
    ''' Waits the given time while the window goes on repainting, as the program's own waits do.
    ''' </summary>
    Public Sub delay_s(ByVal seconds As Single)
        delay_ms(seconds * 1000)
    End Sub

    Public Sub delay_ms(ByVal milliseconds As Single)
        Dim t0 As Double = DateAndTime.Timer
        Do While DateAndTime.Timer < t0 + milliseconds / 1000 And DateAndTime.Timer >= t0
            Application.DoEvents()
        Loop
    End Sub

End Module
