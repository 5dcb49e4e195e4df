''' <summary>
''' Holds the form-level helpers of a 9x9 grid puzzle screen. One helper gathers the form's 81 text
''' boxes into a two-dimensional array, and another asks every Cell to compute its impossibles from
''' the grid values. Three search routines scan one 3x3 square, one row or one column for a given
''' value. Every cell they accept takes the value in three places: the Cell object,
''' Form1.sudokuGrid.Values and the matching Form1.txtBox entry, which is shown in red after a
''' message box. A last helper writes one cell's position and impossibles into two form labels.
''' </summary>
Module UI_Module

    ''' <summary>
    ''' The caller must pass an array already dimensioned to at least (8, 8), because the method
    ''' only fills elements and never allocates. The first index follows the first digit of the
    ''' control name and the second index follows the second digit, so index (r, c) maps to TextBox
    ''' rc; for example, tBox(3, 7) holds TextBox37.
    ''' </summary>
    Sub creatArrayReferece(ByRef tBox As TextBox(,))
        With Form1
            ' The boxes are read from the default Form1 instance through With, so the array refers
            ' to that instance's controls and not to any other Form1 created with New.
            tBox(0, 0) = .TextBox00
            tBox(0, 1) = .TextBox01
            tBox(0, 2) = .TextBox02
            tBox(0, 3) = .TextBox03
            tBox(0, 4) = .TextBox04
            tBox(0, 5) = .TextBox05
            tBox(0, 6) = .TextBox06
            tBox(0, 7) = .TextBox07
            tBox(0, 8) = .TextBox08

            tBox(1, 0) = .TextBox10
            tBox(1, 1) = .TextBox11
            tBox(1, 2) = .TextBox12
            tBox(1, 3) = .TextBox13
            tBox(1, 4) = .TextBox14
            tBox(1, 5) = .TextBox15
            tBox(1, 6) = .TextBox16
            tBox(1, 7) = .TextBox17
            tBox(1, 8) = .TextBox18

            tBox(2, 0) = .TextBox20
            tBox(2, 1) = .TextBox21
            tBox(2, 2) = .TextBox22
            tBox(2, 3) = .TextBox23
            tBox(2, 4) = .TextBox24
            tBox(2, 5) = .TextBox25
            tBox(2, 6) = .TextBox26
            tBox(2, 7) = .TextBox27
            tBox(2, 8) = .TextBox28

            tBox(3, 0) = .TextBox30
            tBox(3, 1) = .TextBox31
            tBox(3, 2) = .TextBox32
            tBox(3, 3) = .TextBox33
            tBox(3, 4) = .TextBox34
            tBox(3, 5) = .TextBox35
            tBox(3, 6) = .TextBox36
            tBox(3, 7) = .TextBox37
            tBox(3, 8) = .TextBox38

            tBox(4, 0) = .TextBox40
            tBox(4, 1) = .TextBox41
            tBox(4, 2) = .TextBox42
            tBox(4, 3) = .TextBox43
            tBox(4, 4) = .TextBox44
            tBox(4, 5) = .TextBox45
            tBox(4, 6) = .TextBox46
            tBox(4, 7) = .TextBox47
            tBox(4, 8) = .TextBox48

            tBox(5, 0) = .TextBox50
            tBox(5, 1) = .TextBox51
            tBox(5, 2) = .TextBox52
            tBox(5, 3) = .TextBox53
            tBox(5, 4) = .TextBox54
            tBox(5, 5) = .TextBox55
            tBox(5, 6) = .TextBox56
            tBox(5, 7) = .TextBox57
            tBox(5, 8) = .TextBox58

            tBox(6, 0) = .TextBox60
            tBox(6, 1) = .TextBox61
            tBox(6, 2) = .TextBox62
            tBox(6, 3) = .TextBox63
            tBox(6, 4) = .TextBox64
            tBox(6, 5) = .TextBox65
            tBox(6, 6) = .TextBox66
            tBox(6, 7) = .TextBox67
            tBox(6, 8) = .TextBox68

            tBox(7, 0) = .TextBox70
            tBox(7, 1) = .TextBox71
            tBox(7, 2) = .TextBox72
            tBox(7, 3) = .TextBox73
            tBox(7, 4) = .TextBox74
            tBox(7, 5) = .TextBox75
            tBox(7, 6) = .TextBox76
            tBox(7, 7) = .TextBox77
            tBox(7, 8) = .TextBox78

            tBox(8, 0) = .TextBox80
            tBox(8, 1) = .TextBox81
            tBox(8, 2) = .TextBox82
            tBox(8, 3) = .TextBox83
            tBox(8, 4) = .TextBox84
            tBox(8, 5) = .TextBox85
            tBox(8, 6) = .TextBox86
            tBox(8, 7) = .TextBox87
            tBox(8, 8) = .TextBox88
        End With
    End Sub

    ''' <summary>
    ''' Visits all 81 positions in row-major order and passes the same grid.Values to each cell, so
    ''' every cell works from one shared snapshot of the grid. The cell array must span at least
    ''' 0..8 in both dimensions.
    ''' </summary>
    Sub generateImpossiblesforAllCell(ByVal cell As Cell(,), ByVal grid As Grid)
        For i = 0 To 8
            For j = 0 To 8
                ' Whatever getImpossibles records here is what hasImpossible is later asked about
                ' in the search routines below.
                cell(i, j).getImpossibles(grid.Values)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Each case covers rows 3*(n \ 3) to 3*(n \ 3)+2 and columns 3*(n Mod 3) to 3*(n Mod 3)+2 for
    ''' square number n, numbered left to right and then top to bottom. For example, n = 5 gives
    ''' rows 3..5 and columns 6..8. A subGridNumber outside 0..8 matches no case, so nothing is
    ''' scanned or changed.
    ''' </summary>
    Public Sub searchAndUpdateCell_squareSubGrid(ByVal possibility As Int16, ByVal subGridNumber As Int16, ByRef c As Cell(,))
        '''''''''''''''''''''''''''''''''''''''
        ' function determine which cell in square can take the possibility
        ' to let it at the grid so command
        ' by knowing if the cell is not have this value as a impossible
        '''''''''''''''''''''''''''''''''''''''''''''''

        Select Case subGridNumber
            ' Square 0 is the top-left block, rows 0..2 and columns 0..2.
            Case 0
                For i = 0 To 2
                    For j = 0 To 2
                        ' The loop does not stop at the first match. Each cell in the square for
                        ' which hasImpossible returns False for this value receives it, and each
                        ' such cell raises its own message box.
                        If (c(i, j).hasImpossible(possibility) = False) Then
                            c(i, j).cellValue = possibility 'locate the possbility at imposible of cell
                            ' The message joins i and j with no separator, so cell (1, 2) is shown
                            ' as "12".
                            MessageBox.Show("square " & subGridNumber.ToString & " needs " & possibility.ToString & " at cell ( " & i.ToString & j.ToString)

                            ' change UI
                            Form1.sudokuGrid.Values(i, j) = possibility
                            ' Text is given the Int16 directly here and relies on implicit
                            ' conversion to String. The row and column routines call ToString
                            ' explicitly instead.
                            Form1.txtBox(i, j).Text = possibility
                            Form1.txtBox(i, j).ForeColor = Color.Red
                        End If
                    Next
                Next
            ' Square 1 is the top-middle block, rows 0..2 and columns 3..5. The case body is the
            ' same as case 0 apart from its ranges.
            Case 1
                For i = 0 To 2
                    For j = 3 To 5
                        If (c(i, j).hasImpossible(possibility) = False) Then
                            c(i, j).cellValue = possibility  'locate the possbility at imposible of cell
                            MessageBox.Show("square " & subGridNumber.ToString & " needs " & possibility.ToString & " at cell ( " & i.ToString & j.ToString)

                            'change UI
                            Form1.sudokuGrid.Values(i, j) = possibility
                            Form1.txtBox(i, j).Text = possibility
                            Form1.txtBox(i, j).ForeColor = Color.Red
                        End If
                    Next
                Next
            Case 2
                For i = 0 To 2
                    For j = 6 To 8
                        If (c(i, j).hasImpossible(possibility) = False) Then
                            c(i, j).cellValue = possibility  'locate the possbility at imposible of cell
                            MessageBox.Show("square " & subGridNumber.ToString & " needs " & possibility.ToString & " at cell ( " & i.ToString & j.ToString)

                            'change UI
                            Form1.sudokuGrid.Values(i, j) = possibility
                            Form1.txtBox(i, j).Text = possibility
                            Form1.txtBox(i, j).ForeColor = Color.Red
                        End If
                    Next
                Next
            Case 3
                For i = 3 To 5
                    For j = 0 To 2
                        If (c(i, j).hasImpossible(possibility) = False) Then
                            c(i, j).cellValue = possibility 'locate the possbility at imposible of cell
                            MessageBox.Show("square " & subGridNumber.ToString & " needs " & possibility.ToString & " at cell ( " & i.ToString & j.ToString)
                            'change UI
                            Form1.sudokuGrid.Values(i, j) = possibility
                            Form1.txtBox(i, j).Text = possibility
                            Form1.txtBox(i, j).ForeColor = Color.Red
                        End If
                    Next
                Next

            ' Square 4 is the centre block, rows 3..5 and columns 3..5.
            Case 4
                For i = 3 To 5
                    For j = 3 To 5
                        If (c(i, j).hasImpossible(possibility) = False) Then
                            c(i, j).cellValue = possibility 'locate the possbility at imposible of cell
                            MessageBox.Show("square " & subGridNumber.ToString & " needs " & possibility.ToString & " at cell ( " & i.ToString & j.ToString)
                            'change UI
                            Form1.sudokuGrid.Values(i, j) = possibility
                            Form1.txtBox(i, j).Text = possibility
                            Form1.txtBox(i, j).ForeColor = Color.Red
                        End If
                    Next
                Next

            Case 5
                For i = 3 To 5
                    For j = 6 To 8
                        If (c(i, j).hasImpossible(possibility) = False) Then
                            c(i, j).cellValue = possibility 'locate the possbility at imposible of cell
                            MessageBox.Show("square " & subGridNumber.ToString & " needs " & possibility.ToString & " at cell ( " & i.ToString & j.ToString)
                            'change UI
                            Form1.sudokuGrid.Values(i, j) = possibility
                            Form1.txtBox(i, j).Text = possibility
                            Form1.txtBox(i, j).ForeColor = Color.Red
                        End If
                    Next
                Next
            Case 6
                For i = 6 To 8
                    For j = 0 To 2
                        If (c(i, j).hasImpossible(possibility) = False) Then
                            c(i, j).cellValue = possibility 'locate the possbility at imposible of cell
                            MessageBox.Show("square " & subGridNumber.ToString & " needs " & possibility.ToString & " at cell ( " & i.ToString & j.ToString)
                            'change UI
                            Form1.sudokuGrid.Values(i, j) = possibility
                            Form1.txtBox(i, j).Text = possibility
                            Form1.txtBox(i, j).ForeColor = Color.Red
                        End If
                    Next
                Next

            Case 7
                For i = 6 To 8
                    For j = 3 To 5
                        If (c(i, j).hasImpossible(possibility) = False) Then
                            c(i, j).cellValue = possibility 'locate the possbility at imposible of cell
                            MessageBox.Show("square " & subGridNumber.ToString & " needs " & possibility.ToString & " at cell ( " & i.ToString & j.ToString)
                            'change UI
                            Form1.sudokuGrid.Values(i, j) = possibility
                            Form1.txtBox(i, j).Text = possibility
                            Form1.txtBox(i, j).ForeColor = Color.Red
                        End If
                    Next
                Next
            ' Square 8 is the bottom-right block, rows 6..8 and columns 6..8.
            Case 8
                For i = 6 To 8
                    For j = 6 To 8
                        If (c(i, j).hasImpossible(possibility) = False) Then
                            c(i, j).cellValue = possibility 'locate the possbility at imposible of cell
                            MessageBox.Show("square " & subGridNumber.ToString & " needs " & possibility.ToString & " at cell ( " & i.ToString & j.ToString)
                            'change UI
                            Form1.sudokuGrid.Values(i, j) = possibility
                            Form1.txtBox(i, j).Text = possibility
                            Form1.txtBox(i, j).ForeColor = Color.Red
                        End If
                    Next
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Here subGridNumber is used as the row index and j runs across all nine columns, so a value
    ''' outside 0..8 throws an index exception instead of being ignored as in the square routine. As
    ''' there, every column that passes the test is filled, not only the first one found.
    ''' </summary>
    Public Sub searchAndUpdateCell_horizontalSubGrid(ByVal possibility As Int16, ByVal subGridNumber As Int16, ByRef c As Cell(,))
        For j = 0 To 8
            ' A cell is chosen only by hasImpossible returning False for the value. The cell's
            ' current cellValue is not checked at this point.
            If (c(subGridNumber, j).hasImpossible(possibility) = False) Then
                MessageBox.Show("row " & subGridNumber.ToString & " needs " & possibility.ToString & " at cell ( " & subGridNumber.ToString & j.ToString)
                Form1.sudokuGrid.Values(subGridNumber, j) = possibility
                c(subGridNumber, j).cellValue = possibility  'locate the possbility at imposible of cell
                ' The grid array, the Cell object and the text box are all written for the same
                ' (row, j), which keeps the three views of the cell in step. Red marks the value
                ' as placed by this routine.
                Form1.txtBox(subGridNumber, j).Text = possibility.ToString
                Form1.txtBox(subGridNumber, j).ForeColor = Color.Red
            End If
        Next
    End Sub


    ''' <summary>
    ''' Mirrors the row routine with the roles swapped: subGridNumber fixes the column and i runs
    ''' down all nine rows. Out-of-range numbers raise an index exception, and every accepted row
    ''' gets the value along with its own message box.
    ''' </summary>
    Public Sub searchAndUpdateCell_verticalSubGrid(ByVal possibility As Int16, ByVal subGridNumber As Int16, ByRef c As Cell(,))
        For i = 0 To 8
            ' With two or more accepted cells in the column, each is overwritten in the same pass,
            ' so the column can end up holding the value more than once.
            If (c(i, subGridNumber).hasImpossible(possibility) = False) Then
                MessageBox.Show("colomn " & subGridNumber.ToString & " needs " & possibility.ToString & " at cell ( " & i.ToString & subGridNumber.ToString & ")")
                Form1.sudokuGrid.Values(i, subGridNumber) = possibility
                c(i, subGridNumber).cellValue = possibility  'locate the possbility at imposible of cell of cell
                Form1.txtBox(i, subGridNumber).Text = possibility.ToString
                Form1.txtBox(i, subGridNumber).ForeColor = Color.Red
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reads the Cell at (row, col) and reports its stored cellRowNumber and cellColNumber, not the
    ''' row and col arguments. The two agree only if the Cell was built with matching numbers.
    ''' </summary>
    Sub showCellDetails(ByVal row As Integer, ByVal col As Integer, ByVal c As Cell(,))
        Dim rowPosition As String = c(row, col).cellRowNumber.ToString
        Dim colPosition As String = c(row, col).cellColNumber.ToString
        ' The method reads intImpossibles(0) through (8), so the array must have at least nine
        ' elements or an index exception is raised.
        Dim imposible0 As String = c(row, col).intImpossibles(0).ToString
        Dim imposible1 As String = c(row, col).intImpossibles(1).ToString
        Dim imposible2 As String = c(row, col).intImpossibles(2).ToString
        Dim imposible3 As String = c(row, col).intImpossibles(3).ToString
        Dim imposible4 As String = c(row, col).intImpossibles(4).ToString
        Dim imposible5 As String = c(row, col).intImpossibles(5).ToString
        Dim imposible6 As String = c(row, col).intImpossibles(6).ToString
        Dim imposible7 As String = c(row, col).intImpossibles(7).ToString
        Dim imposible8 As String = c(row, col).intImpossibles(8).ToString

        Form1.cellP.Text = "cell Position: (" & rowPosition & " , " & colPosition & ")"
        ' The nine entries are joined with no separator, so entries 1, 0 and 3 appear as "103". A
        ' multi-digit entry therefore cannot be told apart from its neighbours in this label.
        Form1.cellIm.Text = "cell impossibles: " & imposible0 & imposible1 & imposible2 & imposible3 & imposible4 & imposible5 & imposible6 & imposible7 & imposible8
    End Sub
End Module
