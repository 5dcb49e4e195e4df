''' <summary>
''' Represents one square of a 9x9 Sudoku grid and records which digits 1 to 9 cannot go in it. The
''' constructor stores the cell's row and column and works out its 3x3 box number, with rows and
''' columns numbered 0 to 8. A caller sets cellValue and then passes the whole grid to
''' getImpossibles. That method runs the box, row and column scans, and each scan adds the digits it
''' finds to the shared intImpossibles array. hasImpossible then reads that array to answer whether
''' a given digit is ruled out.
''' </summary>
Public Class Cell
    Private intCellRow As Short
    Private intCellCol As Short
    ''' <summary>
    ''' Slot k-1 holds k once digit k is ruled out and 0 while it is still possible. The constructor
    ''' replaces this array with nine zeros.
    ''' </summary>
    Public intImpossibles(9) As Short

    ''' <summary>
    ''' The vertical and horizontal group numbers are the column and row indexes. The square number
    ''' is the 3x3 box index, counted 0 to 8 across and then down.
    ''' </summary>
    Private intV_subGrid As Short
    Private intH_subGrid As Short
    Private intS_subGrid As Short
    ''' <summary>
    ''' 0 means the cell is empty. The getImpossibles scans read this field, not the grid, so it
    ''' must be set to match the grid before they run.
    ''' </summary>
    Private intCellValue As Short

    'Constructor
    Public Sub New(ByVal cellRow As Short, ByVal cellColl As Short)
        intCellRow = cellRow
        intCellCol = cellColl

        ' Only the box number needs computing. Nothing updates these three numbers later, so
        ' changing cellRowNumber or cellColNumber afterwards leaves the box stale while the row
        ' and column scans follow the new position.
        intV_subGrid = cellColl
        intS_subGrid = CellSqureSubGridNumber(cellRow, cellColl)
        intH_subGrid = cellRow
        ' Every digit starts as possible.
        intImpossibles = {0, 0, 0, 0, 0, 0, 0, 0, 0}
        intCellValue = 0

    End Sub
    Public Property cellRowNumber() As Short
        Get
            Return intCellRow
        End Get
        Set(ByVal value As Short)
            ' This setter changes which grid row the horizontal scan reads, but
            ' HorizontalSubGridNumber keeps its constructor value.
            intCellRow = value
        End Set
    End Property
    Public Property cellColNumber() As Short
        Get
            Return intCellCol
        End Get
        Set(ByVal value As Short)
            intCellCol = value
        End Set
    End Property
    Public ReadOnly Property SquareSubGridNumber As Short
        Get
            Return intS_subGrid
        End Get
    End Property
    Public ReadOnly Property HorizontalSubGridNumber As Short
        Get
            Return intH_subGrid
        End Get
    End Property
    Public ReadOnly Property VerticalSubGridNumber As Short
        Get
            Return intV_subGrid
        End Get
    End Property
    Public Property cellValue() As Short
        Get
            Return intCellValue
        End Get
        Set(ByVal value As Short)
            intCellValue = value
        End Set
    End Property

    Private Sub getImpossibles_horiozontalSubGrid(ByVal Grid(,) As Short)

        ' A filled cell can take no other digit, so all nine slots are marked, making the array
        ' {1,...,9}.
        If intCellValue <> 0 Then
            For index As Integer = 0 To 8
                intImpossibles(index) = index + 1
            Next

        Else
            For col As Integer = 0 To 8
                Dim curValue As Short = Grid(intCellRow, col)
                ' The curValue <> 0 test skips empty grid cells, which would otherwise index slot
                ' -1. Grid entries must stay within 0 to 9 for curValue - 1 to be a valid slot.
                If Not intImpossibles.Contains(curValue) AndAlso curValue <> 0 Then
                    intImpossibles(curValue - 1) = curValue
                End If
            Next col

        End If

    End Sub
    Private Sub getImpossibles_verticalSubGrid(ByVal Grid(,) As Short)

        If intCellValue <> 0 Then
            For index As Integer = 0 To 8
                intImpossibles(index) = index + 1
            Next

        Else
            For row As Integer = 0 To 8
                ' Same as the row scan, but it walks down the cell's column instead.
                Dim curValue As Short = Grid(row, intCellCol)
                If Not intImpossibles.Contains(curValue) AndAlso curValue <> 0 Then
                    intImpossibles(curValue - 1) = curValue
                End If
            Next

        End If

    End Sub

    Private Sub getImpossibles_squareSubGrid(ByVal Grid(,) As Short)

        ' Case n scans rows 3*(n\3) to 3*(n\3)+2 and columns 3*(n Mod 3) to 3*(n Mod 3)+2. For
        ' example, case 5 covers rows 3-5 and columns 6-8. A box number of -1 matches no case, so
        ' no box digits get marked.
        Select Case intS_subGrid
            Case 0

                If intCellValue <> 0 Then
                    For index As Integer = 0 To 8
                        intImpossibles(index) = index + 1
                    Next

                Else
                    For row As Integer = 0 To 2
                        For col As Integer = 0 To 2
                            Dim curValue As Short = Grid(row, col)
                            ' There is no Contains check here because writing k into slot k-1
                            ' again leaves the array unchanged.
                            If curValue <> 0 Then
                                intImpossibles(curValue - 1) = curValue
                            End If

                        Next col
                    Next row

                End If

            Case 1

                If intCellValue <> 0 Then
                    For index As Integer = 0 To 8
                        intImpossibles(index) = index + 1
                    Next

                Else
                    For row As Integer = 0 To 2
                        For col As Integer = 3 To 5
                            Dim curValue As Short = Grid(row, col)
                            If curValue <> 0 Then
                                intImpossibles(curValue - 1) = curValue
                            End If

                        Next col
                    Next row

                End If

            Case 2

                If intCellValue <> 0 Then
                    For index As Integer = 0 To 8
                        intImpossibles(index) = index + 1
                    Next

                Else
                    For row As Integer = 0 To 2
                        For col As Integer = 6 To 8
                            Dim curValue As Short = Grid(row, col)
                            If curValue <> 0 Then
                                intImpossibles(curValue - 1) = curValue
                            End If

                        Next col
                    Next row

                End If

            Case 3

                If intCellValue <> 0 Then
                    For index As Integer = 0 To 8
                        intImpossibles(index) = index + 1
                    Next

                Else
                    For row As Integer = 3 To 5
                        For col As Integer = 0 To 2
                            Dim curValue As Short = Grid(row, col)
                            If curValue <> 0 Then
                                intImpossibles(curValue - 1) = curValue
                            End If

                        Next col
                    Next row

                End If
            Case 4

                If intCellValue <> 0 Then
                    For index As Integer = 0 To 8
                        intImpossibles(index) = index + 1
                    Next

                Else
                    For row As Integer = 3 To 5
                        For col As Integer = 3 To 5
                            Dim curValue As Short = Grid(row, col)
                            If curValue <> 0 Then
                                intImpossibles(curValue - 1) = curValue
                            End If

                        Next col
                    Next row

                End If
            Case 5

                If intCellValue <> 0 Then
                    For index As Integer = 0 To 8
                        intImpossibles(index) = index + 1
                    Next

                Else
                    For row As Integer = 3 To 5
                        For col As Integer = 6 To 8
                            Dim curValue As Short = Grid(row, col)
                            If curValue <> 0 Then
                                intImpossibles(curValue - 1) = curValue
                            End If

                        Next col
                    Next row

                End If

            Case 6

                If intCellValue <> 0 Then
                    For index As Integer = 0 To 8
                        intImpossibles(index) = index + 1
                    Next

                Else
                    For row As Integer = 6 To 8
                        For col As Integer = 0 To 2
                            Dim curValue As Short = Grid(row, col)
                            If curValue <> 0 Then
                                intImpossibles(curValue - 1) = curValue
                            End If

                        Next col
                    Next row

                End If
            Case 7

                If intCellValue <> 0 Then
                    For index As Integer = 0 To 8
                        intImpossibles(index) = index + 1
                    Next

                Else
                    For row As Integer = 6 To 8
                        For col As Integer = 3 To 5
                            Dim curValue As Short = Grid(row, col)
                            If curValue <> 0 Then
                                intImpossibles(curValue - 1) = curValue
                            End If

                        Next col
                    Next row

                End If
            Case 8

                If intCellValue <> 0 Then
                    For index As Integer = 0 To 8
                        intImpossibles(index) = index + 1
                    Next

                Else
                    For row As Integer = 6 To 8
                        For col As Integer = 6 To 8
                            Dim curValue As Short = Grid(row, col)
                            If curValue <> 0 Then
                                intImpossibles(curValue - 1) = curValue
                            End If

                        Next col
                    Next row

                End If
        End Select

    End Sub
    Private Function CellSqureSubGridNumber(ByVal CellRow As Short, ByVal CellCol As Short) As Short

        ' The tests run top to bottom, so each branch only needs upper bounds. For example, row 4,
        ' column 7 fails the three row <= 2 tests, then fails col <= 2 and col <= 5, and returns
        ' 5.
        If CellRow <= 2 And CellCol <= 2 Then
            Return 0

        ElseIf CellRow <= 2 And CellCol <= 5 Then
            Return 1

        ElseIf CellRow <= 2 And CellCol <= 8 Then
            Return 2

        ElseIf CellRow <= 5 And CellCol <= 2 Then
            Return 3

        ElseIf CellRow <= 5 And CellCol <= 5 Then
            Return 4

        ElseIf CellRow <= 5 And CellCol <= 8 Then
            Return 5

        ElseIf CellRow <= 8 And CellCol <= 2 Then
            Return 6

        ElseIf CellRow <= 8 And CellCol <= 5 Then
            Return 7

        ElseIf CellRow <= 8 And CellCol <= 8 Then
            Return 8
        Else
            ' Only a row or column above 8 gets here, because negative values already satisfy the
            ' first test and return 0.
            MessageBox.Show("Invalid cell position")
            Return -1

        End If

    End Function

    ''' <summary>
    ''' Each scan only adds marks, so their order does not change the result. Nothing clears the
    ''' array after construction, so a digit that was ruled out stays ruled out, even if the grid or
    ''' cellValue later changes.
    ''' </summary>
    Public Sub getImpossibles(ByVal Grid(,) As Short)

        getImpossibles_squareSubGrid(Grid)
        getImpossibles_horiozontalSubGrid(Grid)
        getImpossibles_verticalSubGrid(Grid)

    End Sub

    ''' <summary>
    ''' Unmarked slots hold 0, so hasImpossible(0) is True while any digit is still possible. It
    ''' turns False only once all nine digits are ruled out.
    ''' </summary>
    Public Function hasImpossible(ByVal i As Short) As Boolean

        If intImpossibles.Contains(i) Then
            Return True
        Else
            Return False

        End If

    End Function
End Class
