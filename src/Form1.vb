Public Class Form1

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'The grid is read-only; under Mono its empty new-book row would become the current record.
        DataGridView1.AllowUserToAddRows = False
        LoadBooks()
    End Sub

    'Fills the books from the database; the grid hears of them once, as a whole (under Mono, told of
    'each book as it is read, the grid loses count of its rows).
    Friend Sub LoadBooks()
        StudentsBindingSource.RaiseListChangedEvents = False
        Me.StudentsTableAdapter.Fill(Me.StudentDataSet.Students)
        StudentsBindingSource.RaiseListChangedEvents = True
        StudentsBindingSource.ResetBindings(False)
    End Sub

    Private Sub Label3_Click_1(ByVal sender As Object, ByVal e As EventArgs)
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
End Class
