'The data set that Form1 binds: one table, Students, one row a book.
Public Class studentDataSet
    Inherits DataSet

    ''' <summary>
    ''' These four columns are built as Date, so a blank date box can store DBNull in them. Every
    ''' other book column except ID holds String.
    ''' </summary>
    Private Shared ReadOnly DateColumns As String() = {"DatePurchased", "DateBorrowed", "DateDue", "DateReturned"}
    Private ReadOnly studentsTable As DataTable

    Public Sub New()
        studentsTable = Tables.Add("Students")
        ' ID is the primary key and is numbered from 1 by AutoIncrement, so a row added without an
        ' ID takes the next number.
        Dim id As DataColumn = studentsTable.Columns.Add("ID", GetType(Integer))
        id.AutoIncrement = True
        id.AutoIncrementSeed = 1
        studentsTable.PrimaryKey = {id}
        ' These columns come after ID in this order, and the export's columns follow the same
        ' order. ID is column A, Title is B, Author is C, and DatePurchased, the tenth name here,
        ' lands in column K.
        For Each name As String In {"Title", "Author", "ISBN", "Publisher", "CoverType", "TotalPages", "Owner", "PictureFile",
                                    "CopyrightYear", "DatePurchased", "Location", "Category", "Onloan", "DateBorrowed", "Loaner",
                                    "Synopsis", "PurchasePrice", "BookType", "Rating", "DateDue", "DateReturned", "LibraryType",
                                    "AcquiredFrom", "Edition", "CurrentValue", "Genre"}
            studentsTable.Columns.Add(name, If(DateColumns.Contains(name), GetType(Date), GetType(String)))
        Next
    End Sub

    Public ReadOnly Property Students As DataTable
        Get
            Return studentsTable
        End Get
    End Property
End Class

Namespace studentDataSetTableAdapters
    'Keeps the Students table in the database: the file student.xml in the program's folder.
    Public Class StudentsTableAdapter
        ''' <summary>
        ''' When this is True, Fill empties the table before reading. Otherwise the file's rows are
        ''' read into whatever the table already holds.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        Public Shared ReadOnly Property DatabasePath As String
            Get
                Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "student.xml")
            End Get
        End Property

        ''' <summary>
        ''' Returns the rows gained. For example, with 3 rows held, ClearBeforeFill True and a file
        ''' of 2 books, the table is cleared to 0 and Fill returns 2. With no file, nothing is read.
        ''' AcceptChanges marks the loaded rows Unchanged, so the next Update does not count them.
        ''' </summary>
        Public Function Fill(ByVal table As DataTable) As Integer
            If ClearBeforeFill Then table.Clear()
            Dim before As Integer = table.Rows.Count
            If IO.File.Exists(DatabasePath) Then table.ReadXml(DatabasePath)
            table.AcceptChanges()
            Return table.Rows.Count - before
        End Function

        ''' <summary>
        ''' Changes are taken before AcceptChanges drops deleted rows, so the count covers added,
        ''' edited and deleted rows. The whole table and its schema are written every time, even
        ''' when the count is 0.
        ''' </summary>
        Public Function Update(ByVal table As DataTable) As Integer
            Dim changes As DataTable = table.GetChanges()
            table.AcceptChanges()
            table.WriteXml(DatabasePath, XmlWriteMode.WriteSchema)
            Return If(changes Is Nothing, 0, changes.Rows.Count)
        End Function
    End Class
End Namespace
