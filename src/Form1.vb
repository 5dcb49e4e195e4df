Public Class Form1
    Public sudokuGrid As New Grid
    Public txtBox(8, 8) As TextBox

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        creatArrayReferece(txtBox)
    End Sub
End Class
