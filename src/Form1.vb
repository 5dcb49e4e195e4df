Public Class Form1
    Public sudokuGrid As New Grid
    Public txtBox(8, 8) As TextBox

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        creatArrayReferece(txtBox)
        For Each box In txtBox
            AddHandler box.Click, AddressOf txtBox_Click
        Next
    End Sub

    ''' <summary>
    ''' Shows the clicked box's cell details, from the digits in the grid now.
    ''' </summary>
    Private Sub txtBox_Click(sender As Object, e As EventArgs)
        For i = 0 To 8
            For j = 0 To 8
                If txtBox(i, j) Is sender Then showCellDetails(i, j, readCells())
            Next
        Next
    End Sub

    ''' <summary>
    ''' Reads the boxes into sudokuGrid.Values, an empty box as 0, and builds every cell with its
    ''' impossibles.
    ''' </summary>
    Private Function readCells() As Cell(,)
        Dim cells(8, 8) As Cell
        For i As Short = 0 To 8
            For j As Short = 0 To 8
                sudokuGrid.Values(i, j) = Val(txtBox(i, j).Text)
                cells(i, j) = New Cell(i, j)
                cells(i, j).cellValue = sudokuGrid.Values(i, j)
            Next
        Next
        generateImpossiblesforAllCell(cells, sudokuGrid)
        Return cells
    End Function

    ''' <summary>
    ''' Places every missing digit that has one possible cell left in a row, column or box, and
    ''' repeats until a pass places nothing.
    ''' </summary>
    Private Sub Solve_Click(sender As Object, e As EventArgs) Handles Solve.Click
        Dim cells As Cell(,) = readCells()
        Dim placed As Boolean
        Do
            placed = False
            For Each type In {"h", "v", "s"}
                For number As Short = 0 To 8
                    Dim unit As New SubGrid(type, number)
                    unit.getDefaultValues(sudokuGrid.Values)
                    For d As Short = 1 To 9
                        If unit.intDefaultvalues(d - 1) = 0 AndAlso unit.occuranceOfImpossible(d, cells) = 8 Then
                            Select Case type
                                Case "h" : searchAndUpdateCell_horizontalSubGrid(d, number, cells)
                                Case "v" : searchAndUpdateCell_verticalSubGrid(d, number, cells)
                                Case "s" : searchAndUpdateCell_squareSubGrid(d, number, cells)
                            End Select
                            generateImpossiblesforAllCell(cells, sudokuGrid)
                            placed = True
                        End If
                    Next
                Next
            Next
        Loop While placed
    End Sub
End Class
