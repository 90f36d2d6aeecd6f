Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.BookTableAdapter.Fill(Me.VDBShelvesDataSet.Book)

    End Sub

    ' The grid's own new-row line is off, and the row is added to the table, not through AddNew:
    ' Mono's DataGridView fails on the first and shows a second, empty row for the second.
    Private Sub NuovoButton_Click(sender As Object, e As EventArgs) Handles NuovoButton.Click
        Me.VDBShelvesDataSet.Book.Rows.Add(Me.VDBShelvesDataSet.Book.NewRow())
        Me.BookBindingSource.MoveLast()
    End Sub

    Private Sub SalvaButton_Click(sender As Object, e As EventArgs) Handles SalvaButton.Click
        Me.Validate()
        Me.BookBindingSource.EndEdit()
        Me.BookTableAdapter.Update(Me.VDBShelvesDataSet.Book)
    End Sub
End Class
