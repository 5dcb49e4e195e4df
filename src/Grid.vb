''' <summary>
''' Stores a two-dimensional Short array and sets its indices 0 through 8 to zero.
''' </summary>
Public Class Grid
    ''' <summary>
    ''' VB upper bounds are inclusive, so each dimension spans indices 0 through 9.
    ''' </summary>
    Public Values(9, 9) As Short
    Public Sub New()
        For i As Short = 0 To 8

            For j As Short = 0 To 8

                Values(i, j) = 0
            Next j
        Next i

    End Sub
End Class
