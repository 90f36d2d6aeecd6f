' Both jobs share one class: the forms run one after the other on one thread.
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test opens this connection in the constructor and disposes it in Dispose, so seeding
    ''' and checks use their own session, apart from the forms' table adapters.
    ''' </summary>
    Private ReadOnly Connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("VDBShelvesConnectionString").ConnectionString)

    Public Sub New()
        Connection.Open()
        ' RESTART IDENTITY makes the two seeded books get IDs 1 and 2, so the book added in the
        ' second test gets ID 3.
        Execute("TRUNCATE ""Users"", ""Book"" RESTART IDENTITY")
        Execute("INSERT INTO ""Users"" (""Cognome"", ""Nome"", ""eMail"") VALUES (@p0, @p1, @p2)", "Rossi", "Mario", "mario@example.it")
        Execute("INSERT INTO ""Book"" (""Titolo"", ""Autore"", ""Casa Editrice"") VALUES (@p0, @p1, @p2)", "I promessi sposi", "Manzoni", "Mondadori")
        Execute("INSERT INTO ""Book"" (""Titolo"", ""Autore"", ""Casa Editrice"") VALUES (@p0, @p1, @p2)", "Il nome della rosa", "Eco", "Bompiani")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first, because closing a form takes it out of OpenForms
        ' while the loop runs.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        Connection.Dispose()
    End Sub

    Private Function Execute(sql As String, ParamArray values As Object()) As Object
        Using command As New NpgsqlCommand(sql, Connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("p" & i, values(i))
            Next
            Return command.ExecuteScalar()
        End Using
    End Function

    Private Shared Function Cells(grid As DataGridView, column As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(column).Value)).ToArray()
    End Function

    <Fact>
    Public Sub Form1ListsUsersAndBooksOnceEachAfterAnotherFill()
        Dim form As New Form1()
        form.Show()

        ' The grids are read after Show, so these checks prove that loading the form filled both
        ' tables.
        Assert.Equal({"Rossi"}, Cells(form.DataGridView2, "CognomeDataGridViewTextBoxColumn"))
        Assert.Equal({"mario@example.it"}, Cells(form.DataGridView2, "EMailDataGridViewTextBoxColumn"))
        Assert.Equal({"Mondadori", "Bompiani"}, Cells(form.DataGridView1, "CasaEditriceDataGridViewTextBoxColumn"))

        ' A second Fill must leave two book rows, not four.
        form.BookTableAdapter.Fill(form.VDBShelvesDataSet.Book)
        Assert.Equal(2, form.VDBShelvesDataSet.Book.Rows.Count)
    End Sub

    <Fact>
    Public Sub GestioneLibriOpensOneForm2WhoseChangesAreSaved()
        Dim form As New Form1()
        form.Show()
        form.GestioneLibriToolStripMenuItem.PerformClick()
        ' The second click must not open another Form2, which Single checks below.
        form.GestioneLibriToolStripMenuItem.PerformClick()

        Dim books = Application.OpenForms.OfType(Of Form2)().Single()
        Assert.True(books.Visible)
        Assert.Equal({"I promessi sposi", "Il nome della rosa"}, Cells(books.DataGridView1, "TitoloDataGridViewTextBoxColumn"))

        Dim table = books.VDBShelvesDataSet.Book
        books.NuovoButton.PerformClick()
        ' Index 2 is the row NuovoButton just added after the two seeded books.
        table.Rows(2)("Titolo") = "Il Gattopardo"
        table.Rows(0)("Posizione") = "A1"
        table.Rows(1).Delete()
        books.SalvaButton.PerformClick()

        Assert.Equal(3L, Execute("SELECT ""ID"" FROM ""Book"" WHERE ""Titolo"" = @p0", "Il Gattopardo"))
        ' Once saved, the deleted row leaves the table, so the new book moves to index 1, now
        ' carrying its database ID.
        Assert.Equal(3, table.Rows(1)("ID"))
        Assert.Equal("A1", Execute("SELECT ""Posizione"" FROM ""Book"" WHERE ""ID"" = 1"))
        Assert.Equal(2L, Execute("SELECT count(*) FROM ""Book"""))

        ' The saved row carries its new ID, so it can be changed again.
        table.Rows(1)("Autore") = "Tomasi di Lampedusa"
        books.SalvaButton.PerformClick()
        Assert.Equal("Tomasi di Lampedusa", Execute("SELECT ""Autore"" FROM ""Book"" WHERE ""ID"" = 3"))
    End Sub
End Class
