''' <summary>
''' Tests the printed book list by printing into a PreviewPrintController, which keeps each page as
''' an image. Sixty books must need more than one page, with every title printed once. A too-wide
''' title must be cut within its column, and no books must give one page with the title line alone.
''' </summary>
Public Class ReportTests
    ''' <summary>
    ''' Swaps in a preview controller so Print draws pages as images. Because this is not a
    ''' StandardPrintController, PrintPage draws without its point scaling.
    ''' </summary>
    Private Shared Function PrintPages(ByVal form As Form1) As Drawing.Printing.PreviewPageInfo()
        Dim preview As New Drawing.Printing.PreviewPrintController()
        form.ReportDocument.PrintController = preview
        form.ReportDocument.Print()
        Return preview.GetPreviewPageInfo()
    End Function

    <Fact>
    Sub ReportOfSixtyBooksRunsOntoMorePagesPrintingEveryTitleOnce()
        WriteBooks(Enumerable.Range(1, 60).Select(Function(n) "Book " & n).ToArray())
        Using form As Form1 = OpenForm()
            Assert.True(PrintPages(form).Length > 1)
            Dim lines As List(Of String()) = form.ReportLines()
            Assert.Equal(lines.Count, form.ReportLinesPrinted)
            Assert.StartsWith("EasyBookTrac book list", lines(0)(0))
            For n As Integer = 1 To 60
                Assert.Single(lines, Function(line) line(0) = "Book " & n)
            Next
            Assert.Equal({"Book 1", "Author of Book 1", "", "", ""}, lines(1))
        End Using
    End Sub

    <Fact>
    Sub ReportCutsACellThatIsWiderThanItsColumn()
        Dim books As studentDataSet = WriteBooks(New String("W"c, 60))
        books.Students.Rows(0)("Author") = ""
        Call New StudentsTableAdapter().Update(books.Students)
        Using form As Form1 = OpenForm()
            Dim page As New Drawing.Bitmap(PrintPages(form)(0).Image)
            Dim settings As Drawing.Printing.PageSettings = form.ReportDocument.DefaultPageSettings
            Dim scale As Double = page.Width / settings.PaperSize.Width
            ' The first of five equal columns ends at the left margin plus a fifth of the width
            ' between the margins. That is measured in hundredths of an inch and turned into
            ' preview pixels by scale.
            Dim columnEnd As Integer = CInt((settings.Margins.Left + (settings.PaperSize.Width - settings.Margins.Left - settings.Margins.Right) / 5) * scale)
            Dim rightmostInk As Integer = 0
            'the book's line, below the title line: its title ends within the first column, the other columns are blank
            For y As Integer = CInt((settings.Margins.Top + 20) * scale) To CInt((settings.Margins.Top + 60) * scale)
                For x As Integer = 0 To page.Width - 1
                    If page.GetPixel(x, y).GetBrightness() < 0.5 Then rightmostInk = Math.Max(rightmostInk, x)
                Next
            Next
            ' Some ink must appear, and none of it may lie right of the first column's end.
            Assert.InRange(rightmostInk, 1, columnEnd)
        End Using
    End Sub

    <Fact>
    Sub ReportWithNoBooksIsTheTitleLineAlone()
        WriteBooks()
        Using form As Form1 = OpenForm()
            Assert.Equal(1, PrintPages(form).Length)
            ' Only the title line is printed, so one line is counted.
            Assert.Equal(1, form.ReportLinesPrinted)
        End Using
    End Sub
End Class
