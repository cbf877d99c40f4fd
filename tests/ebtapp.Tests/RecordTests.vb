''' <summary>
''' Tests the record buttons of Form1, each test starting from a fresh file made by WriteBooks. Add
''' gives a blank current book with the cursor in the title box, and Save keeps typed and blank
''' dates across a reopen. Delete removes the current book from the file or reports that there is
''' none, and Cancel drops a new book or an edit. Sort orders the books by title, and Reset reloads
''' the file's order.
''' </summary>
Public Class RecordTests
    <Fact>
    Sub AddMakesABlankBookCurrentWithTheCursorInTitle()
        WriteBooks("Dune")
        Using form As Form1 = OpenForm()
            form.NewToolStripButton.PerformClick()
            Assert.Equal(2, form.StudentsBindingSource.Count)
            Assert.Equal("", form.TitleTextBox.Text)
            Assert.True(form.TitleTextBox.Focused)
        End Using
    End Sub

    <Fact>
    Sub SavedBookWithTypedAndBlankDatesIsThereAfterRestart()
        WriteBooks()
        Using form As Form1 = OpenForm()
            form.NewToolStripButton.PerformClick()
            form.TitleTextBox.Text = "Dune"
            form.DateDue.Text = "12/24/2026"
            form.SaveToolStripButton.PerformClick()
        End Using
        Using form As Form1 = OpenForm()
            Assert.Equal("Dune", form.TitleTextBox.Text)
            Assert.Equal("12/24/2026", form.DateDue.Text)
            ' The borrowed-date box was left blank, so the saved row holds DBNull rather than a
            ' date.
            Assert.Equal(DBNull.Value, CType(form.StudentsBindingSource.Current, DataRowView)("DateBorrowed"))
        End Using
    End Sub

    <Fact>
    Sub DeleteRemovesTheCurrentBookFromTheDatabase()
        WriteBooks("Dune", "Emma")
        Using form As Form1 = OpenForm()
            form.Delete1.PerformClick()
            ' After Dune is deleted, the position stays at 0, where Emma now is.
            Assert.Equal("Emma", form.TitleTextBox.Text)
        End Using
        Assert.Equal(1, New StudentsTableAdapter().Fill(New studentDataSet().Students))
    End Sub

    <Fact>
    Sub DeleteWithNoBooksHasNothingToDelete()
        WriteBooks()
        Using form As Form1 = OpenForm()
            Assert.False(form.DeleteBook())
        End Using
    End Sub

    <Fact>
    Sub CancelDropsABookJustAddedAndAnEditOfASavedOne()
        WriteBooks("Dune")
        Using form As Form1 = OpenForm()
            form.NewToolStripButton.PerformClick()
            form.TitleTextBox.Text = "Emma"
            ' Cancel on the just-added book removes it, leaving Dune alone.
            form.ToolStripButton3.PerformClick()
            Assert.Equal(1, form.StudentsBindingSource.Count)
            form.TitleTextBox.Text = "Changed"
            ' On a saved book, Cancel undoes the typed title and shows Dune again.
            form.ToolStripButton3.PerformClick()
            Assert.Equal("Dune", form.TitleTextBox.Text)
        End Using
    End Sub

    <Fact>
    Sub SortShowsTheBooksInTitleOrder()
        WriteBooks("Ivanhoe", "Dune", "Emma")
        Using form As Form1 = OpenForm()
            form.ToolStripButton2.PerformClick()
            form.ToolStripLabel1.PerformClick()
            Assert.Equal("Dune", form.TitleTextBox.Text)
            form.ToolStripLabel4.PerformClick()
            Assert.Equal("Emma", form.TitleTextBox.Text)
            Assert.Equal("Ivanhoe", form.DataGridView1.Rows(2).Cells(0).Value)
        End Using
    End Sub

    <Fact>
    Sub ResetReloadsTheSavedBooksDroppingChangesAndSort()
        WriteBooks("Ivanhoe", "Dune")
        Using form As Form1 = OpenForm()
            form.ToolStripButton2.PerformClick()
            form.NewToolStripButton.PerformClick()
            form.TitleTextBox.Text = "Unsaved"
            ' Pushes the typed title into the new row, so Reset has an unsaved change to drop.
            form.ValidateChildren()
            form.ToolStripButton1.PerformClick()
            Assert.Equal(2, form.StudentsBindingSource.Count)
            ' Ivanhoe comes first because the reload shows the file's order with the sort removed.
            Assert.Equal("Ivanhoe", form.DataGridView1.Rows(0).Cells(0).Value)
            Assert.Equal("Dune", form.DataGridView1.Rows(1).Cells(0).Value)
        End Using
    End Sub
End Class
