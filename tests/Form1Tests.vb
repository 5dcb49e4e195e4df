Imports System.Reflection
Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub StartShowsTheGridOfBoxes()
        ' The default instance; showing it raises Load, which fills txtBox and wires each box's
        ' Click.
        Dim form = Solving_sudoku.My.Forms.Form1
        form.Show()
        For r = 0 To 8
            For c = 0 To 8
                ' Each array slot is expected to be the designer box named by its row and column
                ' digits, so txtBox(3, 7) is TextBox37.
                Assert.Equal("TextBox" & r & c, form.txtBox(r, c).Name)
            Next
        Next
        Assert.Same(form.TextBox37, form.txtBox(3, 7))
    End Sub

    <Fact>
    Public Sub SolvePlacesEveryDigitWithOnePossibleCellInRed()
        Const puzzle = "003020600900305001001806400008102900700000008006708200002609500800203009005010300"
        Const solution = "483921657967345821251876493548132976729564138136798245372689514814253769695417382"
        Dim form = Solving_sudoku.My.Forms.Form1
        form.Show()
        ' Every 10 ms this closes each open form except this one, so any other window that appears
        ' while Solve runs does not stay open.
        Dim closer As New Timer With {.Interval = 10}
        AddHandler closer.Tick, Sub()
                                    For Each open In Application.OpenForms.Cast(Of Form).ToArray()
                                        If open IsNot form Then open.Close()
                                    Next
                                End Sub
        closer.Start()

        For Each box In form.txtBox
            box.Text = ""
        Next
        ' On an empty grid no cell rules out anything, so no digit reaches the count of 8 and one
        ' pass places nothing.
        form.Solve.PerformClick()
        Assert.All(form.txtBox.Cast(Of TextBox), Sub(box) Assert.Equal("", box.Text))

        For i = 0 To 80
            ' Index i maps to row i \ 9 and column i Mod 9, so i = 12 is (1, 3); a "0" becomes an
            ' empty box.
            form.txtBox(i \ 9, i Mod 9).Text = If(puzzle(i) = "0"c, "", puzzle(i))
        Next
        form.Solve.PerformClick()
        closer.Stop()
        For i = 0 To 80
            Assert.Equal(solution(i), form.txtBox(i \ 9, i Mod 9).Text)
            Assert.Equal(puzzle(i) = "0"c, form.txtBox(i \ 9, i Mod 9).ForeColor = Color.Red)
        Next
    End Sub

    <Fact>
    Public Sub ClickingABoxShowsItsPositionAndTheDigitsItRulesOut()
        Dim form = Solving_sudoku.My.Forms.Form1
        form.Show()
        For Each box In form.txtBox
            box.Text = ""
        Next
        form.TextBox40.Text = "1" ' row 4
        form.TextBox07.Text = "2" ' column 7
        form.TextBox38.Text = "3" ' box 5
        form.TextBox00.Text = "4" ' none of them
        ' OnClick is protected, so it is invoked by reflection to raise Click as a user's click
        ' would.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.TextBox47, {EventArgs.Empty})
        Assert.Equal("cell Position: (4 , 7)", form.cellP.Text)
        ' Digits 1, 2 and 3 are ruled out by row 4, column 7 and box 5; the 4 at (0, 0) shares
        ' none of them.
        Assert.Equal("cell impossibles: 123000000", form.cellIm.Text)
    End Sub
End Class
