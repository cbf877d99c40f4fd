''' <summary>
''' Tests Form1's book search: each test writes books, opens the form, searches through toolbar
''' clicks or SearchBooks, then checks the binding source count and the shown fields.
''' </summary>
Public Class SearchTests
    <Fact>
    Sub SearchShowsTheBooksMatchingTitleOrAuthorInAnyCase()
        Dim data As studentDataSet = WriteBooks("Dune", "Emma", "Ivanhoe")
        ' An upper-case author containing "dune" lets Emma match by author only, and it is saved
        ' before the form opens.
        data.Students.Rows(1)("Author") = "Frank DUNE"
        Call New StudentsTableAdapter().Update(data.Students)
        Using form As Form1 = OpenForm()
            form.ToolStripLabel5.PerformClick()
            form.ToolStripTextBox1.Text = "dune"
            form.ToolStripButton6.PerformClick()
            ' Two matches: Dune by title and Emma by author.
            Assert.Equal(2, form.StudentsBindingSource.Count)
            Assert.Equal("Dune", form.TitleTextBox.Text)
            Assert.Equal("Emma", form.DataGridView1.Rows(1).Cells(0).Value)
        End Using
    End Sub

    <Fact>
    Sub SearchForATitleWithAnApostropheFindsIt()
        WriteBooks("Children's Garden", "Emma")
        Using form As Form1 = OpenForm()
            ' The apostrophe in the search text must still find the title.
            Assert.Equal(1, form.SearchBooks("children's"))
            Assert.Equal("Children's Garden", form.TitleTextBox.Text)
        End Using
    End Sub

    <Fact>
    Sub ClearEmptiesTheBoxAndShowsAllBooksAgain()
        WriteBooks("Dune", "Emma")
        Using form As Form1 = OpenForm()
            form.ToolStripTextBox1.Text = "Emma"
            form.ToolStripButton6.PerformClick()
            ' Clearing must restore both books.
            form.ToolStripButton8.PerformClick()
            Assert.Equal("", form.ToolStripTextBox1.Text)
            Assert.Equal(2, form.StudentsBindingSource.Count)
        End Using
    End Sub
End Class
