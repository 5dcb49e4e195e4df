Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub StartShowsTheGridOfBoxes()
        Dim form = Solving_sudoku.My.Forms.Form1
        form.Show()
        For r = 0 To 8
            For c = 0 To 8
                Assert.Equal("TextBox" & r & c, form.txtBox(r, c).Name)
            Next
        Next
        Assert.Same(form.TextBox37, form.txtBox(3, 7))
    End Sub
End Class
