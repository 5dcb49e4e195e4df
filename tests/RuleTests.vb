Imports Solving_sudoku
Imports Xunit

Public Class RuleTests
    ''' <summary>
    ''' Rows are read in order, nine characters each, with 0 for an empty cell.
    ''' </summary>
    Const puzzle = "530070000600195000098000060800060003400803001700020006060000280000419005000080079"

    <Fact>
    Public Sub CellRulesOutItsRowColumnAndBoxDigitsAndAllNineOnceFilled()
        Dim grid As New Grid
        grid.Values(4, 0) = 1 ' row 4
        grid.Values(0, 7) = 2 ' column 7
        grid.Values(3, 8) = 3 ' box 5
        grid.Values(0, 0) = 4 ' none of them
        Dim open As New Cell(4, 7)
        open.getImpossibles(grid.Values)
        ' Index d - 1 holds d when d is ruled out, else 0.
        Assert.Equal(New Short() {1, 2, 3, 0, 0, 0, 0, 0, 0}, open.intImpossibles)

        Dim filled As New Cell(0, 0) With {.cellValue = 4}
        filled.getImpossibles(grid.Values)
        Assert.Equal(New Short() {1, 2, 3, 4, 5, 6, 7, 8, 9}, filled.intImpossibles)
    End Sub

    <Theory>
    <InlineData("h", 4, "103400080", 6, 8)>
    <InlineData("v", 7, "000006780", 1, 8)>
    <InlineData("s", 2, "000006000", 4, 1)>
    Public Sub SubGridListsItsDigitsAndCountsTheCellsRulingOneOut(type As String, number As Short, digits As String, digit As Short, count As Short)
        Dim grid As New Grid
        Dim cells(8, 8) As Cell
        For i As Short = 0 To 8
            For j As Short = 0 To 8
                grid.Values(i, j) = Val(puzzle(i * 9 + j))
                cells(i, j) = New Cell(i, j) With {.cellValue = grid.Values(i, j)}
            Next
        Next
        generateImpossiblesforAllCell(cells, grid)

        Dim unit As New SubGrid(type, number)
        unit.getDefaultValues(grid.Values)
        Assert.Equal(digits, String.Join("", unit.intDefaultvalues))
        Assert.Equal(count, unit.occuranceOfImpossible(digit, cells))
    End Sub
End Class
