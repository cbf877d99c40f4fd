''' <summary>
''' Checks what Form1 shows on opening and how the first, previous, next and last tool strip items
''' move the current book, in the text boxes and in the grid. Previous at the first book and Next at
''' the last must leave the book unchanged. Exit must dispose the form.
''' </summary>
Public Class BrowseTests
    <Fact>
    Sub StartShowsTheFirstBookAndAllBooksInTheGrid()
        WriteBooks("Dune", "Emma")
        Using form As Form1 = OpenForm()
            Assert.Equal("Dune", form.TitleTextBox.Text)
            Assert.Equal("Author of Dune", form.AuthorTextBox.Text)
            ' The grid's new-book row, if there is one, is not counted, so two books mean two
            ' rows.
            Assert.Equal(2, form.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        End Using
    End Sub

    <Fact>
    Sub StartWithoutDatabaseOpensEmpty()
        WriteBooks()
        Using form As Form1 = OpenForm()
            Assert.Equal(0, form.StudentsBindingSource.Count)
            Assert.Equal("", form.TitleTextBox.Text)
        End Using
    End Sub

    <Fact>
    Sub NavigationMovesThroughTheBooksAndStopsAtTheEnds()
        WriteBooks("Dune", "Emma", "Ivanhoe")
        Using form As Form1 = OpenForm()
            form.ToolStripLabel3.PerformClick()
            Assert.Equal("Dune", form.TitleTextBox.Text)
            form.ToolStripLabel4.PerformClick()
            Assert.Equal("Emma", form.TitleTextBox.Text)
            ' Grid row 1 is current, so the grid follows the binding's position as well as the
            ' text boxes.
            Assert.Equal(1, form.DataGridView1.CurrentRow.Index)
            form.ToolStripLabel5.PerformClick()
            Assert.Equal("Ivanhoe", form.TitleTextBox.Text)
            form.ToolStripLabel4.PerformClick()
            Assert.Equal("Ivanhoe", form.TitleTextBox.Text)
            form.ToolStripLabel1.PerformClick()
            Assert.Equal("Dune", form.TitleTextBox.Text)
        End Using
    End Sub

    <Fact>
    Sub ExitClosesTheWindow()
        WriteBooks()
        Dim form As Form1 = OpenForm()
        form.ToolStripButton5.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
