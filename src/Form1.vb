''' <summary>
''' Fills the dataset's Users and Book tables through their table adapters when the form loads, and
''' a menu item opens Form2.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.UsersTableAdapter.Fill(Me.VDBShelvesDataSet.Users)
        Me.BookTableAdapter.Fill(Me.VDBShelvesDataSet.Book)

    End Sub

    Private Sub GestioneLibriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GestioneLibriToolStripMenuItem.Click
        Form2.Show()
    End Sub
End Class
