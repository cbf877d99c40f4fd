Public Class ReportTests
    Private Shared Function PrintPages(ByVal form As Form1) As Integer
        Dim preview As New Drawing.Printing.PreviewPrintController()
        form.ReportDocument.PrintController = preview
        form.ReportDocument.Print()
        Return preview.GetPreviewPageInfo().Length
    End Function

    <Fact>
    Sub ReportOfSixtyBooksRunsOntoMorePagesPrintingEveryTitleOnce()
        WriteBooks(Enumerable.Range(1, 60).Select(Function(n) "Book " & n).ToArray())
        Using form As Form1 = OpenForm()
            Assert.True(PrintPages(form) > 1)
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
    Sub ReportWithNoBooksIsTheTitleLineAlone()
        WriteBooks()
        Using form As Form1 = OpenForm()
            Assert.Equal(1, PrintPages(form))
            Assert.Equal(1, form.ReportLinesPrinted)
        End Using
    End Sub
End Class
