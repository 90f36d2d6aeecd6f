Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.BookTableAdapter.Fill(Me.VDBShelvesDataSet.Book)

    End Sub

    ' Books are added here, not on the grid's new-row line, which Mono's DataGridView empties and crashes on;
    ' and straight to the table, not through AddNew, whose row Mono's grid shows twice.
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
