''' <summary>
''' Tests copying the database file to a backup and restoring it through Form1, each test starting
''' from a fresh file made by WriteBooks. A restore must replace both the form's books and the
''' file's, whichever book is current. With no database file, a backup must copy nothing.
''' </summary>
Public Class BackupTests
    <Fact>
    Sub RestoreBringsBackTheBooksOfTheBackup()
        WriteBooks("Dune", "Emma")
        Dim backup As String = IO.Path.Combine(IO.Path.GetTempPath(), "ebtapp-backup.xml")
        Using form As Form1 = OpenForm()
            Assert.True(form.BackupDatabase(backup))
            ' Goes to the last book, Emma, deletes it and saves, so the file holds only Dune
            ' before the restore.
            form.ToolStripLabel5.PerformClick()
            form.Delete1.PerformClick()
            form.SaveToolStripButton.PerformClick()
            form.RestoreDatabase(backup)
            Assert.Equal(2, form.StudentsBindingSource.Count)
            Assert.Equal("Emma", form.DataGridView1.Rows(1).Cells(0).Value)
            form.ToolStripLabel1.PerformClick()
            Assert.Equal("Dune", form.TitleTextBox.Text)
        End Using
        ' A fresh adapter reading the file proves that the restore replaced the file on disk, not
        ' only the form's list.
        Assert.Equal(2, New StudentsTableAdapter().Fill(New studentDataSet().Students))
    End Sub

    <Fact>
    Sub RestoreOfFewerBooksFromTheLastBookShowsTheFirst()
        WriteBooks("Dune")
        Dim backup As String = IO.Path.Combine(IO.Path.GetTempPath(), "ebtapp-backup-one.xml")
        IO.File.Copy(StudentsTableAdapter.DatabasePath, backup, True)
        WriteBooks("Emma", "Ivanhoe", "Ulysses")
        Using form As Form1 = OpenForm()
            form.ToolStripLabel5.PerformClick()
            form.RestoreDatabase(backup)
            form.ToolStripLabel4.PerformClick()
            Assert.Equal("Dune", form.TitleTextBox.Text)
        End Using
    End Sub

    <Fact>
    Sub BackupWithoutDatabaseFileHasNothingToCopy()
        WriteBooks()
        Dim backup As String = IO.Path.Combine(IO.Path.GetTempPath(), "ebtapp-no-backup.xml")
        IO.File.Delete(backup)
        Using form As Form1 = OpenForm()
            Assert.False(form.BackupDatabase(backup))
        End Using
        Assert.False(IO.File.Exists(backup))
    End Sub
End Class
