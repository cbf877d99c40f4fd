<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Makes the database that a test starts from, and the Form1 that loads it.
Module Books
    ''' <summary>
    ''' With no titles, the file is deleted and none is written, so the form opens empty. The
    ''' returned set lets a test change rows and save again.
    ''' </summary>
    Function WriteBooks(ParamArray titles As String()) As studentDataSet
        IO.File.Delete(StudentsTableAdapter.DatabasePath)
        Dim data As New studentDataSet()
        For Each title As String In titles
            Dim row As DataRow = data.Students.NewRow()
            row("Title") = title
            row("Author") = "Author of " & title
            data.Students.Rows.Add(row)
        Next
        If titles.Length > 0 Then Call New StudentsTableAdapter().Update(data.Students)
        Return data
    End Function

    ''' <summary>
    ''' Show raises Load, which fills the books. DoEvents runs pending window messages before the
    ''' test reads any control.
    ''' </summary>
    Function OpenForm() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function
End Module
