Public Class Form1
    Friend WithEvents ReportDocument As New Printing.PrintDocument()
    Private ReadOnly ReportFont As New Font("Arial", 10)
    Private reportText As List(Of String())
    Friend ReportLinesPrinted As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'The grid is read-only; under Mono its empty new-book row would become the current record.
        DataGridView1.AllowUserToAddRows = False
        Me.AutoSize = False 'under Mono the auto-sized window shrinks at every layout, the grid with it
        ToolStripTextBox1.TextBox.MinimumSize = New Size(130, 0) 'Mono lays the search box out zero pixels wide
        For Each dateBox As MaskedTextBox In {DatePurchased, DateBorrowed, DateDue, DateReturned}
            dateBox.DataBindings("Text").FormattingEnabled = True 'Mono's Binding drops the designer's True, and with it MM/dd/yyyy
            AddHandler dateBox.DataBindings("Text").Parse, AddressOf DateBox_Parse
        Next
        LoadBooks()
    End Sub

    'A date box left blank stands for no date.
    Private Sub DateBox_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If Not e.Value.ToString().Any(AddressOf Char.IsDigit) Then e.Value = DBNull.Value
    End Sub

    'Fills the books from the database at the first book; the grid hears of them once, as a whole (under
    'Mono, told of each book as it is read, the grid loses count of its rows; a position past the new
    'books would fail).
    Friend Sub LoadBooks()
        StudentsBindingSource.MoveFirst()
        StudentsBindingSource.RaiseListChangedEvents = False
        Me.StudentsTableAdapter.Fill(Me.StudentDataSet.Students)
        StudentsBindingSource.RaiseListChangedEvents = True
        StudentsBindingSource.ResetBindings(False)
    End Sub

    Private Sub TitleLabel_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ToolStripLabel1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripLabel1.Click
        StudentsBindingSource.MoveFirst()
    End Sub

    Private Sub ToolStripLabel3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripLabel3.Click
        StudentsBindingSource.MovePrevious()
    End Sub

    Private Sub ToolStripLabel4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripLabel4.Click
        StudentsBindingSource.MoveNext()
    End Sub

    Private Sub ToolStripLabel5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripLabel5.Click
        StudentsBindingSource.MoveLast()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton5.Click
        Me.Close()
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripButton.Click
        StudentsBindingSource.CurrencyManager.AddNew() 'moves to the new book, which BindingSource.AddNew does not under Mono
        TitleTextBox.Focus()
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripButton.Click
        'Takes the value of the field being typed in (Mono has no Validate; ValidateChildren does it).
        Me.ValidateChildren()
        StudentsBindingSource.EndEdit()
        StudentsTableAdapter.Update(StudentDataSet.Students)
    End Sub

    Private Sub Delete1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Delete1.Click
        If Not DeleteBook() Then MsgBox("There is no book to delete.", MsgBoxStyle.Information, "Delete")
    End Sub

    'Removes the current book from the form and the database; False when there is none.
    Friend Function DeleteBook() As Boolean
        If StudentsBindingSource.Current Is Nothing Then Return False
        StudentsBindingSource.RemoveCurrent()
        StudentsTableAdapter.Update(StudentDataSet.Students)
        Return True
    End Function

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton3.Click
        Dim current As DataRowView = CType(StudentsBindingSource.Current, DataRowView)
        StudentsBindingSource.CancelEdit()
        If current IsNot Nothing AndAlso current.Row.RowState <> DataRowState.Detached Then current.Row.RejectChanges()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2.Click
        StudentsBindingSource.Sort = "Title"
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1.Click
        StudentsBindingSource.CancelEdit()
        StudentsBindingSource.RemoveFilter()
        StudentsBindingSource.RemoveSort()
        LoadBooks()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton6.Click
        Dim text As String = ToolStripTextBox1.Text.Trim()
        If text = "" Then
            MsgBox("Please type a title, author or ISBN to search for.", MsgBoxStyle.Information, "Search Books")
        ElseIf SearchBooks(text) = 0 Then
            MsgBox("No book was found for """ & text & """.", MsgBoxStyle.Information, "Search Books")
        End If
    End Sub

    'Shows only the books whose Title, Author or ISBN holds the text (in any case); returns how many.
    Friend Function SearchBooks(ByVal text As String) As Integer
        Dim quoted As String = text.Replace("'", "''")
        StudentsBindingSource.MoveFirst() 'the first match follows; under Mono a position past the matches would fail
        StudentsBindingSource.Filter = String.Format("Title LIKE '%{0}%' OR Author LIKE '%{0}%' OR ISBN LIKE '%{0}%'", quoted)
        Return StudentsBindingSource.Count
    End Function

    Private Sub ToolStripButton8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton8.Click
        ToolStripTextBox1.Text = ""
        StudentsBindingSource.RemoveFilter()
    End Sub

    Private Sub StudentsBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StudentsBindingSource.CurrentChanged
        btnLoadPhoto.Enabled = StudentsBindingSource.Current IsNot Nothing
        ShowCover()
    End Sub

    'Shows the current book's picture, or an empty box where it has none or its file is gone.
    Private Sub ShowCover()
        Dim file As String = ""
        If StudentsBindingSource.Current IsNot Nothing Then file = CType(StudentsBindingSource.Current, DataRowView)("PictureFile").ToString()
        picItem.Image = If(file <> "" AndAlso IO.File.Exists(file), Image.FromFile(file), Nothing)
    End Sub

    Private Sub btnLoadPhoto_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLoadPhoto.Click
        dlgOpen.Filter = "Image files (*.jpg;*.jpeg;*.png;*.bmp;*.gif)|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        If dlgOpen.ShowDialog() = DialogResult.OK Then SetCover(dlgOpen.FileName)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        SetCover("")
    End Sub

    'Puts the picture file's full path (or no picture) into the current book and shows it.
    Friend Sub SetCover(ByVal file As String)
        lblPhotoFile.Text = If(file = "", "", IO.Path.GetFullPath(file))
        lblPhotoFile.DataBindings("Text").WriteValue()
        ShowCover()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintToolStripButton.Click
        Using preview As New PrintPreviewDialog()
            preview.Document = ReportDocument
            preview.Size = New Size(850, 700)
            'Mono's preview has a print button that prints nothing (and leaves its preview controller on the document)
            For Each bar As ToolBar In preview.Controls.OfType(Of ToolBar)()
                AddHandler bar.ButtonClick, Sub(bs, be) If Equals(be.Button.Tag, 0) Then PrintReport()
            Next
            preview.ShowDialog()
        End Using
    End Sub

    Private Sub PrintReport()
        ReportDocument.PrintController = New Printing.StandardPrintController()
        ReportDocument.Print()
    End Sub

    'The report: its title line, then Title, Author, ISBN, Category and Status of each book.
    Friend Function ReportLines() As List(Of String())
        Dim lines As New List(Of String()) From {New String() {"EasyBookTrac book list, " & Today.ToString("MM/dd/yyyy")}}
        For Each book As DataRowView In StudentsBindingSource.List
            lines.Add({book("Title").ToString(), book("Author").ToString(), book("ISBN").ToString(), book("Category").ToString(), book("Onloan").ToString()})
        Next
        Return lines
    End Function

    Private Sub ReportDocument_BeginPrint(ByVal sender As Object, ByVal e As Printing.PrintEventArgs) Handles ReportDocument.BeginPrint
        reportText = ReportLines()
        ReportLinesPrinted = 0
    End Sub

    Private Sub ReportDocument_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles ReportDocument.PrintPage
        'Mono's printer page draws in points, while its bounds are in hundredths of an inch (set, not scaled: its pages share one Graphics)
        If TypeOf ReportDocument.PrintController Is Printing.StandardPrintController Then e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
        Dim lineHeight As Single = ReportFont.GetHeight(100) * 1.5F 'in hundredths of an inch, on the preview and the printer alike
        Dim y As Single = e.MarginBounds.Top
        Do While ReportLinesPrinted < reportText.Count AndAlso y + lineHeight <= e.MarginBounds.Bottom
            Dim cells As String() = reportText(ReportLinesPrinted)
            Dim columnWidth As Single = e.MarginBounds.Width / cells.Length 'five columns; the title line is one across the page
            For column As Integer = 0 To cells.Length - 1
                'Each cell is cut to its column (Mono's printer page prints nothing drawn into a rectangle or clip)
                Dim cell As String = cells(column)
                Do While e.Graphics.MeasureString(cell, ReportFont).Width > columnWidth
                    cell = cell.Remove(cell.Length - 1)
                Loop
                e.Graphics.DrawString(cell, ReportFont, Brushes.Black, e.MarginBounds.Left + column * columnWidth, y)
            Next
            y += lineHeight
            ReportLinesPrinted += 1
        Loop
        e.HasMorePages = ReportLinesPrinted < reportText.Count
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton12.Click
        Using dialog As New SaveFileDialog() With {.Filter = "Excel workbook (*.xlsx)|*.xlsx", .FileName = "books.xlsx"}
            If dialog.ShowDialog() = DialogResult.OK Then
                ExportBooks(dialog.FileName)
                MsgBox("The books were exported to " & dialog.FileName, MsgBoxStyle.Information, "Export")
            End If
        End Using
    End Sub

    'Writes all books to an Excel workbook: a header row of the column names, then one row a book, dates as the form shows them.
    Friend Sub ExportBooks(ByVal file As String)
        IO.File.Delete(file)
        Using workbook As New OfficeOpenXml.ExcelPackage(New IO.FileInfo(file))
            Dim sheet As OfficeOpenXml.ExcelWorksheet = workbook.Workbook.Worksheets.Add("Books")
            sheet.Cells("A1").LoadFromDataTable(StudentDataSet.Students, True)
            For Each column As DataColumn In StudentDataSet.Students.Columns
                If column.DataType Is GetType(Date) Then sheet.Column(column.Ordinal + 1).Style.Numberformat.Format = "MM/dd/yyyy"
            Next
            workbook.Save()
        End Using
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton10.Click
        If Not IO.File.Exists(StudentsTableAdapter.DatabasePath) Then
            MsgBox("There is nothing to back up yet: no book has been saved.", MsgBoxStyle.Information, "Backup Database")
            Return
        End If
        Using dialog As New SaveFileDialog() With {.Filter = "Database backup (*.xml)|*.xml", .FileName = "student-backup-" & Today.ToString("yyyy-MM-dd") & ".xml"}
            If dialog.ShowDialog() = DialogResult.OK AndAlso BackupDatabase(dialog.FileName) Then
                MsgBox("The database was backed up to " & dialog.FileName, MsgBoxStyle.Information, "Backup Database")
            End If
        End Using
    End Sub

    'Copies the database file to the backup file; False when there is no database file yet.
    Friend Function BackupDatabase(ByVal backup As String) As Boolean
        If Not IO.File.Exists(StudentsTableAdapter.DatabasePath) Then Return False
        IO.File.Copy(StudentsTableAdapter.DatabasePath, backup, True)
        Return True
    End Function

    Private Sub ToolStripButton11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton11.Click
        OpenFileDialog1.Filter = "Database backup (*.xml)|*.xml"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then RestoreDatabase(OpenFileDialog1.FileName)
    End Sub

    'Puts the backup in place of the database file and shows its books.
    Friend Sub RestoreDatabase(ByVal backup As String)
        IO.File.Copy(backup, StudentsTableAdapter.DatabasePath, True)
        StudentsBindingSource.CancelEdit()
        LoadBooks()
    End Sub

    Private Sub ToolStripButton15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton15.Click
        SetWebsiteLink(InputBox("Address of your favorite website:", "Edit Website Link", My.Settings.WebsiteLink))
    End Sub

    'Stores the address as the favorite website, kept across restarts; an empty one keeps the old address.
    Friend Sub SetWebsiteLink(ByVal address As String)
        If address.Trim() = "" Then Return
        My.Settings.WebsiteLink = address.Trim()
        My.Settings.Save()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton7.Click
        If Not OpenFavoriteWebsite() Then
            MsgBox("No favorite website is stored yet: set one with Edit Website Link.", MsgBoxStyle.Information, "Favorite Website")
        End If
    End Sub

    'Opens the stored address in the desktop's browser; False when none is stored.
    Friend Function OpenFavoriteWebsite() As Boolean
        If My.Settings.WebsiteLink = "" Then Return False
        Try
            Process.Start(My.Settings.WebsiteLink)
        Catch ex As ComponentModel.Win32Exception
            Process.Start("xdg-open", My.Settings.WebsiteLink) 'Mono 6 finds xdg-open for a web address, then fails to start it
        End Try
        Return True
    End Function

    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton4.Click
        MsgBox("Add starts a new book; Save keeps all books; Delete removes the book shown; Cancel drops its unsaved changes." & vbCrLf &
               "Sort orders the books by title; Reset Record reloads the saved books." & vbCrLf &
               "|< First, < Previous, Next > and Last >| move through the books." & vbCrLf &
               "Report and View previews and prints the book list; Export writes it to an Excel file." & vbCrLf &
               "Search shows the books whose title, author or ISBN holds the text; Clear shows all again." & vbCrLf &
               "Favorite Website opens your website; Edit Website Link sets its address." & vbCrLf &
               "Backup Database copies the books to a file; Restore Database brings such a copy back.",
               MsgBoxStyle.Information, "EasyBookTrac Help")
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton9.Click
        MsgBox("EasyBookTrac" & vbCrLf & "Version " & GetType(Form1).Assembly.GetName().Version.ToString() & vbCrLf &
               "Keeps your personal book collection.", MsgBoxStyle.Information, "About EasyBookTrac")
    End Sub
End Class
