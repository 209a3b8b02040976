Module ImportData

    ''' <summary>
    ''' Empties the arrays and counts that an import fills, so each import starts from empty
    ''' arrays. draw_graph.DrawGraphRaw then picks the file and reads it.
    ''' </summary>
    Public Sub ImportDataCPS()
        For Each data As Array In New Array() {Angle, rawCPS, dSpacing, ps_Angle, ps_Spacing, ps_CPS, _dSN}
            Array.Clear(data, 0, data.Length)
        Next
        nS = 0
        LimitX = 0
    End Sub

End Module
