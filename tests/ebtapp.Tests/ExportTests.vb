''' <summary>
''' Checks the workbook that ExportBooks writes from two saved books. Row 1 holds the column names
''' in table order, rows 2 and 3 hold the books in file order, and row 4 stays empty.
''' </summary>
Public Class ExportTests
    <Fact>
    Sub ExportWritesAHeaderRowAndOneRowPerBook()
        Dim books As studentDataSet = WriteBooks("Dune", "Emma")
        books.Students.Rows(0)("DatePurchased") = #3/15/2020#
        Call New StudentsTableAdapter().Update(books.Students)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "ebtapp-books.xlsx")
        Using form As Form1 = OpenForm()
            form.ExportBooks(file)
        End Using
        Using workbook As New OfficeOpenXml.ExcelPackage(New IO.FileInfo(file))
            Dim sheet As OfficeOpenXml.ExcelWorksheet = workbook.Workbook.Worksheets(1)
            Assert.Equal("ID", sheet.Cells("A1").Text)
            Assert.Equal("Title", sheet.Cells("B1").Text)
            Assert.Equal("Author", sheet.Cells("C1").Text)
            Assert.Equal("Dune", sheet.Cells("B2").Text)
            Assert.Equal("Author of Dune", sheet.Cells("C2").Text)
            Assert.Equal("Emma", sheet.Cells("B3").Text)
            Assert.Equal("Author of Emma", sheet.Cells("C3").Text)
            Assert.Equal("", sheet.Cells("B4").Text)
            ' Column K is DatePurchased, the eleventh column. The date set above reads back in
            ' month/day/year form, and Emma's missing date reads back as an empty cell.
            Assert.Equal("03/15/2020", sheet.Cells("K2").Text)
            Assert.Equal("", sheet.Cells("K3").Text)
        End Using
    End Sub
End Class
