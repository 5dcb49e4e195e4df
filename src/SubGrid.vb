''' <summary>
''' Tracks one unit of a 9x9 grid: a row, column or 3x3 box, chosen by a type code "h", "v" or "s"
''' and an index from 0 to 8, both fixed in the constructor. getDefaultValues scans a Short grid,
''' where 0 means empty, and records each digit already placed in the unit into intDefaultvalues.
''' occuranceOfImpossible scans a matching Cell grid and counts how many of the unit's cells list a
''' given digit among their impossibles. Both public methods dispatch on the type code to private
''' helpers that share the same row, column or box indexing, with grids indexed as (row, column).
''' </summary>
Public Class SubGrid
    Private intsubGridNumber As Short
    Private strSubGridType As String
    ''' <summary>
    ''' A digit k found in the unit is stored at index k-1 with the value k, so a zero slot means
    ''' that digit has not been seen; the constructor replaces this array with a fresh nine-element
    ''' one.
    ''' </summary>
    Public intDefaultvalues(9) As Short
    Public ReadOnly Property subGridType As String
        Get
            Return strSubGridType
        End Get
    End Property
    Public ReadOnly Property subGridNumber As Short
        Get
            Return intsubGridNumber
        End Get
    End Property
    ''' <summary>
    ''' The type should be "h", "v" or "s" and the number 0 to 8 for the scanners to visit any
    ''' cells.
    ''' </summary>
    Public Sub New(type As String, ByVal subGridNumber As Short)
        intsubGridNumber = subGridNumber
        strSubGridType = type
        intDefaultvalues = New Short() {0, 0, 0, 0, 0, 0, 0, 0, 0}
    End Sub
    ''' <summary>
    ''' Counts cells in row intsubGridNumber, columns 0 to 8, whose impossibles contain digit i, so
    ''' the result ranges from 0 to 9.
    ''' </summary>
    Private Function occuranceOfImpossible_horizontalSubGrid(ByVal i As Short, cell(,) As Cell) As Short

        Dim count As Short = 0
        For j As Short = 0 To 8
            If cell(intsubGridNumber, j).intImpossibles.Contains(i) = True Then count += 1

        Next
        Return count

    End Function
    ''' <summary>
    ''' Works like the row count with the indices swapped, so cell(j, n) walks down column n.
    ''' </summary>
    Private Function occuranceOfImpossible_verticalSubGrid(ByVal i As Short, cell(,) As Cell) As Short
        Dim count As Short = 0
        For j As Short = 0 To 8
            If cell(j, intsubGridNumber).intImpossibles.Contains(i) = True Then count += 1
        Next
        Return count

    End Function

    ''' <summary>
    ''' Box n spans rows 3*(n\3) to 3*(n\3)+2 and columns 3*(n Mod 3) to 3*(n Mod 3)+2; for example,
    ''' box 5 covers rows 3 to 5 and columns 6 to 8, matching Case 5.
    ''' </summary>
    Private Function occuranceOfImpossible_SquareSubGrid(ByVal i As Short, cell(,) As Cell) As Short
        Dim count As Short = 0
        Select Case Me.intsubGridNumber
            Case 0
                For j = 0 To 2
                    For k = 0 To 2
                        If cell(j, k).intImpossibles.Contains(i) = True Then count += 1
                    Next
                Next
                Return count
            Case 1
                For j = 0 To 2
                    For k = 3 To 5
                        If cell(j, k).intImpossibles.Contains(i) = True Then count += 1
                    Next
                Next
                Return count
            Case 2
                For j = 0 To 2
                    For k = 6 To 8
                        If cell(j, k).intImpossibles.Contains(i) = True Then count += 1
                    Next
                Next
                Return count

            Case 3
                For j = 3 To 5
                    For k = 0 To 2
                        If cell(j, k).intImpossibles.Contains(i) = True Then count += 1
                    Next
                Next
                Return count

            Case 4
                For j = 3 To 5
                    For k = 3 To 5
                        If cell(j, k).intImpossibles.Contains(i) = True Then count += 1
                    Next
                Next
                Return count
            Case 5
                For j = 3 To 5
                    For k = 6 To 8
                        If cell(j, k).intImpossibles.Contains(i) = True Then count += 1
                    Next
                Next
                Return count

            Case 6
                For j = 6 To 8
                    For k = 0 To 2
                        If cell(j, k).intImpossibles.Contains(i) = True Then count += 1
                    Next
                Next
                Return count
            Case 7
                For j = 6 To 8
                    For k = 3 To 5
                        If cell(j, k).intImpossibles.Contains(i) = True Then count += 1
                    Next
                Next
                Return count

            Case 8
                For j = 6 To 8
                    For k = 6 To 8
                        If cell(j, k).intImpossibles.Contains(i) = True Then count += 1
                    Next
                Next
                Return count

        End Select
        ' Reached only when the number is outside 0 to 8, so no cells are scanned and 0 is
        ' returned.
        Return count
    End Function

    ''' <summary>
    ''' Marks each nonzero value in the row, and values must lie in 0 to 9 because k-1 indexes the
    ''' array. Nothing is cleared first, so repeated calls add to earlier marks rather than
    ''' replacing them.
    ''' </summary>
    Private Sub getDefaultValues_horiozontalSubGrid(ByVal Grid(,) As Short)
        Dim k As Short
        For j = 0 To 8
            k = Grid(intsubGridNumber, j)
            ' For example, a 7 in the row sets intDefaultvalues(6) to 7, and a second 7 just
            ' writes the same slot again.
            If k <> 0 Then intDefaultvalues(k - 1) = k
        Next
    End Sub

    Private Sub getDefaultValues_verticalSubGrid(ByVal Grid(,) As Short)
        Dim k As Short
        For j = 0 To 8
            k = Grid(j, intsubGridNumber)
            If k <> 0 Then intDefaultvalues(k - 1) = k
        Next
    End Sub

    ''' <summary>
    ''' Uses the same box layout as the square impossibles count, so box numbers run left to right,
    ''' then top to bottom.
    ''' </summary>
    Private Sub getDefaultValues_squareSubGrid(ByVal Grid(,) As Short)
        Dim k As Short
        Select Case intsubGridNumber
            Case 0
                For i = 0 To 2
                    For j = 0 To 2
                        k = Grid(i, j)
                        If k <> 0 Then intDefaultvalues(k - 1) = k
                    Next
                Next
            Case 1
                For i = 0 To 2
                    For j = 3 To 5
                        k = Grid(i, j)
                        If k <> 0 Then intDefaultvalues(k - 1) = k
                    Next
                Next
            Case 2
                For i = 0 To 2
                    For j = 6 To 8
                        k = Grid(i, j)
                        If k <> 0 Then intDefaultvalues(k - 1) = k
                    Next
                Next
            Case 3
                For i = 3 To 5
                    For j = 0 To 2
                        k = Grid(i, j)
                        If k <> 0 Then intDefaultvalues(k - 1) = k
                    Next
                Next
            Case 4
                For i = 3 To 5
                    For j = 3 To 5
                        k = Grid(i, j)
                        If k <> 0 Then intDefaultvalues(k - 1) = k
                    Next
                Next
            Case 5
                For i = 3 To 5
                    For j = 6 To 8
                        k = Grid(i, j)
                        If k <> 0 Then intDefaultvalues(k - 1) = k
                    Next
                Next
            Case 6
                For i = 6 To 8
                    For j = 0 To 2
                        k = Grid(i, j)
                        If k <> 0 Then intDefaultvalues(k - 1) = k
                    Next
                Next
            Case 7
                For i = 6 To 8
                    For j = 3 To 5
                        k = Grid(i, j)
                        If k <> 0 Then intDefaultvalues(k - 1) = k
                    Next
                Next
            Case 8
                For i = 6 To 8
                    For j = 6 To 8
                        k = Grid(i, j)
                        If k <> 0 Then intDefaultvalues(k - 1) = k
                    Next
                Next
        End Select
    End Sub
    ''' <summary>
    ''' An unrecognised type code matches no branch and leaves intDefaultvalues unchanged, with no
    ''' message shown.
    ''' </summary>
    Sub getDefaultValues(ByVal Grid(,) As Short)
        If strSubGridType = "h" Then
            getDefaultValues_horiozontalSubGrid(Grid)
        ElseIf strSubGridType = "v" Then
            getDefaultValues_verticalSubGrid(Grid)
        ElseIf strSubGridType = "s" Then
            getDefaultValues_squareSubGrid(Grid)
        End If


    End Sub
    ''' <summary>
    ''' Any other type code shows a message box and then reaches no Return, so the function yields
    ''' the Short default of 0.
    ''' </summary>
    Function occuranceOfImpossible(ByVal i As Short, ByVal cell(,) As Cell) As Short
        Select Case subGridType
            Case "h"
                Return occuranceOfImpossible_horizontalSubGrid(i, cell)
            Case "v"
                Return occuranceOfImpossible_verticalSubGrid(i, cell)
            Case "s"
                Return occuranceOfImpossible_SquareSubGrid(i, cell)
            Case Else
                MessageBox.Show("the subgrid number is invalid")
        End Select

    End Function
End Class
