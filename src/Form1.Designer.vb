Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DatePurchasedLabel As System.Windows.Forms.Label
        Dim TotalPagesLabel As System.Windows.Forms.Label
        Dim PurchasePriceLabel As System.Windows.Forms.Label
        Dim AcquiredFromLabel As System.Windows.Forms.Label
        Dim BookTypeLabel As System.Windows.Forms.Label
        Dim DateBorrowedLabel As System.Windows.Forms.Label
        Dim RatingLabel As System.Windows.Forms.Label
        Dim CategoryLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim CopyrightYearLabel As System.Windows.Forms.Label
        Dim OwnerLabel As System.Windows.Forms.Label
        Dim LibraryTypeLabel As System.Windows.Forms.Label
        Dim CoverTypeLabel As System.Windows.Forms.Label
        Dim CurrentValueLabel As System.Windows.Forms.Label
        Dim PublisherLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim ISBNLabel As System.Windows.Forms.Label
        Dim AuthorLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim TitleLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.StudentsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.StudentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentDataSet = New ebtapp.studentDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StudentsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AuthorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISBNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PublisherDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoverTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPagesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OwnerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureFileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CopyrightYearDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatePurchasedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OnloanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateBorrowedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoanerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SynopsisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchasePriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BookTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RatingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateReturnedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibraryTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcquiredFromDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EditionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Genre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Delete1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.btnLoadPhoto = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TitleTextBox = New System.Windows.Forms.TextBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.Category = New System.Windows.Forms.ComboBox()
        Me.Loaner = New System.Windows.Forms.TextBox()
        Me.PurchasePrice = New System.Windows.Forms.MaskedTextBox()
        Me.OwnerTextBox = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Edition = New System.Windows.Forms.ComboBox()
        Me.BookType = New System.Windows.Forms.ComboBox()
        Me.AcquiredFrom = New System.Windows.Forms.ComboBox()
        Me.Rating = New System.Windows.Forms.ComboBox()
        Me.Covertype = New System.Windows.Forms.ComboBox()
        Me.LibraryType = New System.Windows.Forms.ComboBox()
        Me.CurrentValue = New System.Windows.Forms.TextBox()
        Me.PublisherTextBox = New System.Windows.Forms.TextBox()
        Me.Synopsis = New System.Windows.Forms.TextBox()
        Me.ISBNTextBox = New System.Windows.Forms.TextBox()
        Me.AuthorTextBox = New System.Windows.Forms.TextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Onloan = New System.Windows.Forms.ComboBox()
        Me.DateReturned = New System.Windows.Forms.MaskedTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CopyrightYear = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DateDue = New System.Windows.Forms.MaskedTextBox()
        Me.DateBorrowed = New System.Windows.Forms.MaskedTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DatePurchased = New System.Windows.Forms.MaskedTextBox()
        Me.TotalPages = New System.Windows.Forms.MaskedTextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.picItem = New System.Windows.Forms.PictureBox()
        Me.lblPhotoFile = New System.Windows.Forms.TextBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.StudentsTableAdapter = New ebtapp.studentDataSetTableAdapters.StudentsTableAdapter()
        DatePurchasedLabel = New System.Windows.Forms.Label()
        TotalPagesLabel = New System.Windows.Forms.Label()
        PurchasePriceLabel = New System.Windows.Forms.Label()
        AcquiredFromLabel = New System.Windows.Forms.Label()
        BookTypeLabel = New System.Windows.Forms.Label()
        DateBorrowedLabel = New System.Windows.Forms.Label()
        RatingLabel = New System.Windows.Forms.Label()
        CategoryLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        CopyrightYearLabel = New System.Windows.Forms.Label()
        OwnerLabel = New System.Windows.Forms.Label()
        LibraryTypeLabel = New System.Windows.Forms.Label()
        CoverTypeLabel = New System.Windows.Forms.Label()
        CurrentValueLabel = New System.Windows.Forms.Label()
        PublisherLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        ISBNLabel = New System.Windows.Forms.Label()
        AuthorLabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        TitleLabel = New System.Windows.Forms.Label()
        CType(Me.StudentsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StudentsBindingNavigator.SuspendLayout()
        CType(Me.StudentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.picItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DatePurchasedLabel
        '
        DatePurchasedLabel.AutoSize = True
        DatePurchasedLabel.Location = New System.Drawing.Point(11, 201)
        DatePurchasedLabel.Name = "DatePurchasedLabel"
        DatePurchasedLabel.Size = New System.Drawing.Size(87, 13)
        DatePurchasedLabel.TabIndex = 26
        DatePurchasedLabel.Text = "Date Purchased:"
        '
        'TotalPagesLabel
        '
        TotalPagesLabel.AutoSize = True
        TotalPagesLabel.Location = New System.Drawing.Point(11, 69)
        TotalPagesLabel.Name = "TotalPagesLabel"
        TotalPagesLabel.Size = New System.Drawing.Size(67, 13)
        TotalPagesLabel.TabIndex = 28
        TotalPagesLabel.Text = "Total Pages:"
        '
        'PurchasePriceLabel
        '
        PurchasePriceLabel.AutoSize = True
        PurchasePriceLabel.Location = New System.Drawing.Point(11, 94)
        PurchasePriceLabel.Name = "PurchasePriceLabel"
        PurchasePriceLabel.Size = New System.Drawing.Size(72, 13)
        PurchasePriceLabel.TabIndex = 32
        PurchasePriceLabel.Text = "Original Price:"
        '
        'AcquiredFromLabel
        '
        AcquiredFromLabel.AutoSize = True
        AcquiredFromLabel.Location = New System.Drawing.Point(11, 42)
        AcquiredFromLabel.Name = "AcquiredFromLabel"
        AcquiredFromLabel.Size = New System.Drawing.Size(78, 13)
        AcquiredFromLabel.TabIndex = 44
        AcquiredFromLabel.Text = "Acquired From:"
        '
        'BookTypeLabel
        '
        BookTypeLabel.AutoSize = True
        BookTypeLabel.Location = New System.Drawing.Point(11, 175)
        BookTypeLabel.Name = "BookTypeLabel"
        BookTypeLabel.Size = New System.Drawing.Size(62, 13)
        BookTypeLabel.TabIndex = 34
        BookTypeLabel.Text = "Book Type:"
        '
        'DateBorrowedLabel
        '
        DateBorrowedLabel.AutoSize = True
        DateBorrowedLabel.Location = New System.Drawing.Point(6, 26)
        DateBorrowedLabel.Name = "DateBorrowedLabel"
        DateBorrowedLabel.Size = New System.Drawing.Size(81, 13)
        DateBorrowedLabel.TabIndex = 24
        DateBorrowedLabel.Text = "Date Borrowed:"
        '
        'RatingLabel
        '
        RatingLabel.AutoSize = True
        RatingLabel.Location = New System.Drawing.Point(11, 123)
        RatingLabel.Name = "RatingLabel"
        RatingLabel.Size = New System.Drawing.Size(41, 13)
        RatingLabel.TabIndex = 36
        RatingLabel.Text = "Rating:"
        '
        'CategoryLabel
        '
        CategoryLabel.AutoSize = True
        CategoryLabel.Location = New System.Drawing.Point(5, 91)
        CategoryLabel.Name = "CategoryLabel"
        CategoryLabel.Size = New System.Drawing.Size(52, 13)
        CategoryLabel.TabIndex = 19
        CategoryLabel.Text = "Category:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(5, 148)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 17
        LocationLabel.Text = "Location:"
        '
        'CopyrightYearLabel
        '
        CopyrightYearLabel.AutoSize = True
        CopyrightYearLabel.Location = New System.Drawing.Point(5, 199)
        CopyrightYearLabel.Name = "CopyrightYearLabel"
        CopyrightYearLabel.Size = New System.Drawing.Size(79, 13)
        CopyrightYearLabel.TabIndex = 15
        CopyrightYearLabel.Text = "Copyright Year:"
        '
        'OwnerLabel
        '
        OwnerLabel.AutoSize = True
        OwnerLabel.Location = New System.Drawing.Point(5, 122)
        OwnerLabel.Name = "OwnerLabel"
        OwnerLabel.Size = New System.Drawing.Size(41, 13)
        OwnerLabel.TabIndex = 11
        OwnerLabel.Text = "Owner:"
        '
        'LibraryTypeLabel
        '
        LibraryTypeLabel.AutoSize = True
        LibraryTypeLabel.Location = New System.Drawing.Point(11, 148)
        LibraryTypeLabel.Name = "LibraryTypeLabel"
        LibraryTypeLabel.Size = New System.Drawing.Size(85, 13)
        LibraryTypeLabel.TabIndex = 42
        LibraryTypeLabel.Text = "Library Location:"
        '
        'CoverTypeLabel
        '
        CoverTypeLabel.AutoSize = True
        CoverTypeLabel.Location = New System.Drawing.Point(5, 175)
        CoverTypeLabel.Name = "CoverTypeLabel"
        CoverTypeLabel.Size = New System.Drawing.Size(65, 13)
        CoverTypeLabel.TabIndex = 9
        CoverTypeLabel.Text = "Cover Type:"
        '
        'CurrentValueLabel
        '
        CurrentValueLabel.AutoSize = True
        CurrentValueLabel.Location = New System.Drawing.Point(11, 226)
        CurrentValueLabel.Name = "CurrentValueLabel"
        CurrentValueLabel.Size = New System.Drawing.Size(74, 13)
        CurrentValueLabel.TabIndex = 70
        CurrentValueLabel.Text = "Current Value:"
        '
        'PublisherLabel
        '
        PublisherLabel.AutoSize = True
        PublisherLabel.Location = New System.Drawing.Point(5, 65)
        PublisherLabel.Name = "PublisherLabel"
        PublisherLabel.Size = New System.Drawing.Size(53, 13)
        PublisherLabel.TabIndex = 7
        PublisherLabel.Text = "Publisher:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(10, 348)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(52, 13)
        Label4.TabIndex = 82
        Label4.Text = "Synopsis:"
        '
        'ISBNLabel
        '
        ISBNLabel.AutoSize = True
        ISBNLabel.Location = New System.Drawing.Point(5, 38)
        ISBNLabel.Name = "ISBNLabel"
        ISBNLabel.Size = New System.Drawing.Size(35, 13)
        ISBNLabel.TabIndex = 5
        ISBNLabel.Text = "ISBN:"
        '
        'AuthorLabel
        '
        AuthorLabel.AutoSize = True
        AuthorLabel.Location = New System.Drawing.Point(11, 15)
        AuthorLabel.Name = "AuthorLabel"
        AuthorLabel.Size = New System.Drawing.Size(41, 13)
        AuthorLabel.TabIndex = 3
        AuthorLabel.Text = "Author:"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(258, 179)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 85
        IDLabel.Text = "ID:"
        IDLabel.Visible = False
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.Location = New System.Drawing.Point(5, 11)
        TitleLabel.Name = "TitleLabel"
        TitleLabel.Size = New System.Drawing.Size(30, 13)
        TitleLabel.TabIndex = 3
        TitleLabel.Text = "Title:"
        AddHandler TitleLabel.Click, New System.EventHandler(AddressOf Me.TitleLabel_Click)
        '
        'StudentsBindingNavigator
        '
        Me.StudentsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.StudentsBindingNavigator.BindingSource = Me.StudentsBindingSource
        Me.StudentsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StudentsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.StudentsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.StudentsBindingNavigatorSaveItem})
        Me.StudentsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StudentsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StudentsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StudentsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StudentsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StudentsBindingNavigator.Name = "StudentsBindingNavigator"
        Me.StudentsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.StudentsBindingNavigator.Size = New System.Drawing.Size(949, 25)
        Me.StudentsBindingNavigator.TabIndex = 0
        Me.StudentsBindingNavigator.Text = "BindingNavigator1"
        Me.StudentsBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'StudentsBindingSource
        '
        Me.StudentsBindingSource.DataMember = "Students"
        Me.StudentsBindingSource.DataSource = Me.StudentDataSet
        '
        'StudentDataSet
        '
        Me.StudentDataSet.DataSetName = "studentDataSet"
        Me.StudentDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'StudentsBindingNavigatorSaveItem
        '
        Me.StudentsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StudentsBindingNavigatorSaveItem.Image = CType(resources.GetObject("StudentsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.StudentsBindingNavigatorSaveItem.Name = "StudentsBindingNavigatorSaveItem"
        Me.StudentsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.StudentsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TitleDataGridViewTextBoxColumn, Me.AuthorDataGridViewTextBoxColumn, Me.ISBNDataGridViewTextBoxColumn, Me.PublisherDataGridViewTextBoxColumn, Me.CoverTypeDataGridViewTextBoxColumn, Me.TotalPagesDataGridViewTextBoxColumn, Me.OwnerDataGridViewTextBoxColumn, Me.PictureFileDataGridViewTextBoxColumn, Me.CopyrightYearDataGridViewTextBoxColumn, Me.DatePurchasedDataGridViewTextBoxColumn, Me.LocationDataGridViewTextBoxColumn, Me.CategoryDataGridViewTextBoxColumn, Me.OnloanDataGridViewTextBoxColumn, Me.DateBorrowedDataGridViewTextBoxColumn, Me.LoanerDataGridViewTextBoxColumn, Me.SynopsisDataGridViewTextBoxColumn, Me.PurchasePriceDataGridViewTextBoxColumn, Me.BookTypeDataGridViewTextBoxColumn, Me.RatingDataGridViewTextBoxColumn, Me.DateDueDataGridViewTextBoxColumn, Me.DateReturnedDataGridViewTextBoxColumn, Me.LibraryTypeDataGridViewTextBoxColumn, Me.AcquiredFromDataGridViewTextBoxColumn, Me.EditionDataGridViewTextBoxColumn, Me.CurrentValueDataGridViewTextBoxColumn, Me.Genre})
        Me.DataGridView1.DataSource = Me.StudentsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 477)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1046, 179)
        Me.DataGridView1.TabIndex = 28
        '
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "Title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        Me.TitleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AuthorDataGridViewTextBoxColumn
        '
        Me.AuthorDataGridViewTextBoxColumn.DataPropertyName = "Author"
        Me.AuthorDataGridViewTextBoxColumn.HeaderText = "Author"
        Me.AuthorDataGridViewTextBoxColumn.Name = "AuthorDataGridViewTextBoxColumn"
        Me.AuthorDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ISBNDataGridViewTextBoxColumn
        '
        Me.ISBNDataGridViewTextBoxColumn.DataPropertyName = "ISBN"
        Me.ISBNDataGridViewTextBoxColumn.HeaderText = "ISBN"
        Me.ISBNDataGridViewTextBoxColumn.Name = "ISBNDataGridViewTextBoxColumn"
        Me.ISBNDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PublisherDataGridViewTextBoxColumn
        '
        Me.PublisherDataGridViewTextBoxColumn.DataPropertyName = "Publisher"
        Me.PublisherDataGridViewTextBoxColumn.HeaderText = "Publisher"
        Me.PublisherDataGridViewTextBoxColumn.Name = "PublisherDataGridViewTextBoxColumn"
        Me.PublisherDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CoverTypeDataGridViewTextBoxColumn
        '
        Me.CoverTypeDataGridViewTextBoxColumn.DataPropertyName = "CoverType"
        Me.CoverTypeDataGridViewTextBoxColumn.HeaderText = "CoverType"
        Me.CoverTypeDataGridViewTextBoxColumn.Name = "CoverTypeDataGridViewTextBoxColumn"
        Me.CoverTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalPagesDataGridViewTextBoxColumn
        '
        Me.TotalPagesDataGridViewTextBoxColumn.DataPropertyName = "TotalPages"
        Me.TotalPagesDataGridViewTextBoxColumn.HeaderText = "Total Pages"
        Me.TotalPagesDataGridViewTextBoxColumn.Name = "TotalPagesDataGridViewTextBoxColumn"
        Me.TotalPagesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OwnerDataGridViewTextBoxColumn
        '
        Me.OwnerDataGridViewTextBoxColumn.DataPropertyName = "Owner"
        Me.OwnerDataGridViewTextBoxColumn.HeaderText = "Owner"
        Me.OwnerDataGridViewTextBoxColumn.Name = "OwnerDataGridViewTextBoxColumn"
        Me.OwnerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PictureFileDataGridViewTextBoxColumn
        '
        Me.PictureFileDataGridViewTextBoxColumn.DataPropertyName = "PictureFile"
        Me.PictureFileDataGridViewTextBoxColumn.HeaderText = "Image File Path"
        Me.PictureFileDataGridViewTextBoxColumn.Name = "PictureFileDataGridViewTextBoxColumn"
        Me.PictureFileDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CopyrightYearDataGridViewTextBoxColumn
        '
        Me.CopyrightYearDataGridViewTextBoxColumn.DataPropertyName = "CopyrightYear"
        Me.CopyrightYearDataGridViewTextBoxColumn.HeaderText = "Copyright Year"
        Me.CopyrightYearDataGridViewTextBoxColumn.Name = "CopyrightYearDataGridViewTextBoxColumn"
        Me.CopyrightYearDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DatePurchasedDataGridViewTextBoxColumn
        '
        Me.DatePurchasedDataGridViewTextBoxColumn.DataPropertyName = "DatePurchased"
        Me.DatePurchasedDataGridViewTextBoxColumn.HeaderText = "Date Purchased"
        Me.DatePurchasedDataGridViewTextBoxColumn.Name = "DatePurchasedDataGridViewTextBoxColumn"
        Me.DatePurchasedDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LocationDataGridViewTextBoxColumn
        '
        Me.LocationDataGridViewTextBoxColumn.DataPropertyName = "Location"
        Me.LocationDataGridViewTextBoxColumn.HeaderText = "Location"
        Me.LocationDataGridViewTextBoxColumn.Name = "LocationDataGridViewTextBoxColumn"
        Me.LocationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CategoryDataGridViewTextBoxColumn
        '
        Me.CategoryDataGridViewTextBoxColumn.DataPropertyName = "Category"
        Me.CategoryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.CategoryDataGridViewTextBoxColumn.Name = "CategoryDataGridViewTextBoxColumn"
        Me.CategoryDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OnloanDataGridViewTextBoxColumn
        '
        Me.OnloanDataGridViewTextBoxColumn.DataPropertyName = "Onloan"
        Me.OnloanDataGridViewTextBoxColumn.HeaderText = "Onloan"
        Me.OnloanDataGridViewTextBoxColumn.Name = "OnloanDataGridViewTextBoxColumn"
        Me.OnloanDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateBorrowedDataGridViewTextBoxColumn
        '
        Me.DateBorrowedDataGridViewTextBoxColumn.DataPropertyName = "DateBorrowed"
        Me.DateBorrowedDataGridViewTextBoxColumn.HeaderText = "Date Borrowed"
        Me.DateBorrowedDataGridViewTextBoxColumn.Name = "DateBorrowedDataGridViewTextBoxColumn"
        Me.DateBorrowedDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LoanerDataGridViewTextBoxColumn
        '
        Me.LoanerDataGridViewTextBoxColumn.DataPropertyName = "Loaner"
        Me.LoanerDataGridViewTextBoxColumn.HeaderText = "Loaner"
        Me.LoanerDataGridViewTextBoxColumn.Name = "LoanerDataGridViewTextBoxColumn"
        Me.LoanerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SynopsisDataGridViewTextBoxColumn
        '
        Me.SynopsisDataGridViewTextBoxColumn.DataPropertyName = "Synopsis"
        Me.SynopsisDataGridViewTextBoxColumn.HeaderText = "Synopsis"
        Me.SynopsisDataGridViewTextBoxColumn.Name = "SynopsisDataGridViewTextBoxColumn"
        Me.SynopsisDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PurchasePriceDataGridViewTextBoxColumn
        '
        Me.PurchasePriceDataGridViewTextBoxColumn.DataPropertyName = "PurchasePrice"
        Me.PurchasePriceDataGridViewTextBoxColumn.HeaderText = "Purchase Price"
        Me.PurchasePriceDataGridViewTextBoxColumn.Name = "PurchasePriceDataGridViewTextBoxColumn"
        Me.PurchasePriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BookTypeDataGridViewTextBoxColumn
        '
        Me.BookTypeDataGridViewTextBoxColumn.DataPropertyName = "BookType"
        Me.BookTypeDataGridViewTextBoxColumn.HeaderText = "Book Type"
        Me.BookTypeDataGridViewTextBoxColumn.Name = "BookTypeDataGridViewTextBoxColumn"
        Me.BookTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RatingDataGridViewTextBoxColumn
        '
        Me.RatingDataGridViewTextBoxColumn.DataPropertyName = "Rating"
        Me.RatingDataGridViewTextBoxColumn.HeaderText = "Rating"
        Me.RatingDataGridViewTextBoxColumn.Name = "RatingDataGridViewTextBoxColumn"
        Me.RatingDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateDueDataGridViewTextBoxColumn
        '
        Me.DateDueDataGridViewTextBoxColumn.DataPropertyName = "DateDue"
        Me.DateDueDataGridViewTextBoxColumn.HeaderText = "Date Due"
        Me.DateDueDataGridViewTextBoxColumn.Name = "DateDueDataGridViewTextBoxColumn"
        Me.DateDueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateReturnedDataGridViewTextBoxColumn
        '
        Me.DateReturnedDataGridViewTextBoxColumn.DataPropertyName = "DateReturned"
        Me.DateReturnedDataGridViewTextBoxColumn.HeaderText = "Date Returned"
        Me.DateReturnedDataGridViewTextBoxColumn.Name = "DateReturnedDataGridViewTextBoxColumn"
        Me.DateReturnedDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LibraryTypeDataGridViewTextBoxColumn
        '
        Me.LibraryTypeDataGridViewTextBoxColumn.DataPropertyName = "LibraryType"
        Me.LibraryTypeDataGridViewTextBoxColumn.HeaderText = "Library Type"
        Me.LibraryTypeDataGridViewTextBoxColumn.Name = "LibraryTypeDataGridViewTextBoxColumn"
        Me.LibraryTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AcquiredFromDataGridViewTextBoxColumn
        '
        Me.AcquiredFromDataGridViewTextBoxColumn.DataPropertyName = "AcquiredFrom"
        Me.AcquiredFromDataGridViewTextBoxColumn.HeaderText = "Acquired From"
        Me.AcquiredFromDataGridViewTextBoxColumn.Name = "AcquiredFromDataGridViewTextBoxColumn"
        Me.AcquiredFromDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EditionDataGridViewTextBoxColumn
        '
        Me.EditionDataGridViewTextBoxColumn.DataPropertyName = "Edition"
        Me.EditionDataGridViewTextBoxColumn.HeaderText = "Edition"
        Me.EditionDataGridViewTextBoxColumn.Name = "EditionDataGridViewTextBoxColumn"
        Me.EditionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CurrentValueDataGridViewTextBoxColumn
        '
        Me.CurrentValueDataGridViewTextBoxColumn.DataPropertyName = "CurrentValue"
        Me.CurrentValueDataGridViewTextBoxColumn.HeaderText = "Current Value"
        Me.CurrentValueDataGridViewTextBoxColumn.Name = "CurrentValueDataGridViewTextBoxColumn"
        Me.CurrentValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Genre
        '
        Me.Genre.DataPropertyName = "Genre"
        Me.Genre.HeaderText = "Genre"
        Me.Genre.Name = "Genre"
        Me.Genre.ReadOnly = True
        '
        'dlgOpen
        '
        Me.dlgOpen.FileName = "dlgOpen"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 659)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1069, 22)
        Me.StatusStrip1.TabIndex = 87
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(120, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(79, 22)
        Me.ToolStripButton1.Text = "Reset Record"
        Me.ToolStripButton1.ToolTipText = "Refresh Data Grid"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton4.Text = "Help"
        Me.ToolStripButton4.ToolTipText = "Display Help Information"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(43, 22)
        Me.ToolStripLabel1.Text = "|< First"
        Me.ToolStripLabel1.ToolTipText = "Display First Record"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(63, 22)
        Me.ToolStripLabel3.Text = "< Previous"
        Me.ToolStripLabel3.ToolTipText = "Go to Previous Record"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripLabel4.Text = " Next >"
        Me.ToolStripLabel4.ToolTipText = "Go to Next Record"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(42, 22)
        Me.ToolStripLabel5.Text = "Last >|"
        Me.ToolStripLabel5.ToolTipText = "Go to Last Record"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripButton5.Text = "Exit"
        Me.ToolStripButton5.ToolTipText = "Exit program"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.SaveToolStripButton, Me.Delete1, Me.ToolStripButton2, Me.ToolStripButton1, Me.ToolStripButton3, Me.PrintToolStripButton, Me.ToolStripButton12, Me.ToolStripButton4, Me.ToolStripButton9, Me.ToolStripSeparator7, Me.ToolStripLabel1, Me.ToolStripLabel3, Me.ToolStripLabel4, Me.ToolStripLabel5, Me.ToolStripSeparator8, Me.ToolStripButton5})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(1069, 25)
        Me.ToolStrip2.TabIndex = 85
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(49, 22)
        Me.NewToolStripButton.Text = "Add"
        Me.NewToolStripButton.ToolTipText = "Add New Book Record"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(51, 22)
        Me.SaveToolStripButton.Text = "&Save"
        Me.SaveToolStripButton.ToolTipText = "Save Book Record"
        '
        'Delete1
        '
        Me.Delete1.Image = CType(resources.GetObject("Delete1.Image"), System.Drawing.Image)
        Me.Delete1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Delete1.Name = "Delete1"
        Me.Delete1.Size = New System.Drawing.Size(60, 22)
        Me.Delete1.Text = "Delete"
        Me.Delete1.ToolTipText = "Delete Book Record"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripButton2.Text = "Sort"
        Me.ToolStripButton2.ToolTipText = "Sort Book Records"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(63, 22)
        Me.ToolStripButton3.Text = "Cancel"
        Me.ToolStripButton3.ToolTipText = "Cancel Record Entry"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(97, 22)
        Me.PrintToolStripButton.Text = "&Report and View"
        Me.PrintToolStripButton.ToolTipText = "Print and View Report"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(44, 22)
        Me.ToolStripButton12.Text = "Export"
        Me.ToolStripButton12.ToolTipText = "Export Data to Excel file"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(44, 22)
        Me.ToolStripButton9.Text = "About"
        Me.ToolStripButton9.ToolTipText = "Display About Dialog"
        '
        'ToolStrip3
        '
        Me.ToolStrip3.AutoSize = False
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel7, Me.ToolStripSeparator3, Me.ToolStripLabel8, Me.ToolStripTextBox1, Me.ToolStripSeparator4, Me.ToolStripButton6, Me.ToolStripSeparator2, Me.ToolStripButton8, Me.ToolStripSeparator5, Me.ToolStripButton7, Me.ToolStripSeparator1, Me.ToolStripButton15, Me.ToolStripSeparator6, Me.ToolStripButton10, Me.ToolStripSeparator9, Me.ToolStripButton11})
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip3.Size = New System.Drawing.Size(1069, 25)
        Me.ToolStrip3.TabIndex = 88
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripLabel7.Text = "EasyBookTrac"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripLabel8.Text = "Search Books:"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(130, 25)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripButton6.Text = "Search"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(38, 22)
        Me.ToolStripButton8.Text = "Clear"
        Me.ToolStripButton8.ToolTipText = "Clear Search Text"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(98, 22)
        Me.ToolStripButton7.Text = "Favorite Website"
        Me.ToolStripButton7.ToolTipText = "Go to Favorite Website"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripButton15.Text = "Edit Website Link"
        Me.ToolStripButton15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripButton15.ToolTipText = "Edit Website Address"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripButton10.Text = "Backup Database"
        Me.ToolStripButton10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripButton10.ToolTipText = "Backup Database"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripButton11.Text = "Restore Database"
        Me.ToolStripButton11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripButton11.ToolTipText = "Restore Database"
        '
        'btnLoadPhoto
        '
        Me.btnLoadPhoto.Enabled = False
        Me.btnLoadPhoto.Location = New System.Drawing.Point(38, 355)
        Me.btnLoadPhoto.Name = "btnLoadPhoto"
        Me.btnLoadPhoto.Size = New System.Drawing.Size(124, 24)
        Me.btnLoadPhoto.TabIndex = 27
        Me.btnLoadPhoto.Text = "Load Cover Image"
        Me.btnLoadPhoto.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(112, 209)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'TitleTextBox
        '
        Me.TitleTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "Title", True))
        Me.TitleTextBox.Location = New System.Drawing.Point(87, 8)
        Me.TitleTextBox.MaxLength = 65
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(310, 20)
        Me.TitleTextBox.TabIndex = 1
        '
        'LocationTextBox
        '
        Me.LocationTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocationTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "Location", True))
        Me.LocationTextBox.Location = New System.Drawing.Point(87, 141)
        Me.LocationTextBox.MaxLength = 45
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(310, 20)
        Me.LocationTextBox.TabIndex = 11
        '
        'Category
        '
        Me.Category.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Category.BackColor = System.Drawing.SystemColors.Window
        Me.Category.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "Category", True))
        Me.Category.FormattingEnabled = True
        Me.Category.Items.AddRange(New Object() {"Animals  ", "Art and Architecture  ", "Biographies and Memoirs ", "Business and Finance  ", "Children's Books  ", "Computers and Internet  ", "Cooking, Food and Wine  ", "Disability-Related  ", "Entertainment", "Health, Mind and Body  ", "History", "Home and Garden ", "Literature and Fiction  ", "Military  ", "Mystery and Thrillers", "Nonfiction  ", "Outdoors and Nature ", "Parenting and Family  ", "Poetry  ", "Professional and Technical  ", "Reference  ", "Religion and Spirituality  ", "Romance  ", "Science", "Science Fiction and Fantasy ", "Self-Help  ", "Sports    ", "Textbooks and Educational ", "Travel  ", "Westerns"})
        Me.Category.Location = New System.Drawing.Point(87, 88)
        Me.Category.Name = "Category"
        Me.Category.Size = New System.Drawing.Size(310, 21)
        Me.Category.TabIndex = 7
        '
        'Loaner
        '
        Me.Loaner.BackColor = System.Drawing.SystemColors.Window
        Me.Loaner.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "Loaner", True))
        Me.Loaner.Location = New System.Drawing.Point(128, 51)
        Me.Loaner.MaxLength = 65
        Me.Loaner.Name = "Loaner"
        Me.Loaner.Size = New System.Drawing.Size(263, 20)
        Me.Loaner.TabIndex = 22
        '
        'PurchasePrice
        '
        Me.PurchasePrice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PurchasePrice.BackColor = System.Drawing.SystemColors.Window
        Me.PurchasePrice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "PurchasePrice", True))
        Me.PurchasePrice.Location = New System.Drawing.Point(104, 89)
        Me.PurchasePrice.Name = "PurchasePrice"
        Me.PurchasePrice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PurchasePrice.Size = New System.Drawing.Size(139, 20)
        Me.PurchasePrice.TabIndex = 8
        '
        'OwnerTextBox
        '
        Me.OwnerTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OwnerTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.OwnerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "Owner", True))
        Me.OwnerTextBox.Location = New System.Drawing.Point(87, 115)
        Me.OwnerTextBox.MaxLength = 45
        Me.OwnerTextBox.Name = "OwnerTextBox"
        Me.OwnerTextBox.Size = New System.Drawing.Size(310, 20)
        Me.OwnerTextBox.TabIndex = 9
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(5, 226)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 13)
        Me.Label22.TabIndex = 74
        Me.Label22.Text = "Edition:"
        '
        'Edition
        '
        Me.Edition.BackColor = System.Drawing.SystemColors.Window
        Me.Edition.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "Edition", True))
        Me.Edition.FormattingEnabled = True
        Me.Edition.Items.AddRange(New Object() {"1st", "2nd", "3rd", "4th", "5th", "6th", "7th", "8th", "9th", "10th", "11th", "12th", "13th", "14th", "15th", "16th", "17th", "18th", "19th", "20th", "21st", "22nd", "23rd", "24th", "25th", "26th", "27th", "28th", "29th", "30th", "31st", "32nd", "33rd", "34th", "35th"})
        Me.Edition.Location = New System.Drawing.Point(87, 220)
        Me.Edition.Name = "Edition"
        Me.Edition.Size = New System.Drawing.Size(99, 21)
        Me.Edition.TabIndex = 17
        '
        'BookType
        '
        Me.BookType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BookType.AutoCompleteCustomSource.AddRange(New String() {"Yes", "No"})
        Me.BookType.BackColor = System.Drawing.SystemColors.Window
        Me.BookType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "BookType", True))
        Me.BookType.FormattingEnabled = True
        Me.BookType.Items.AddRange(New Object() {"Horror", "Action/Adventure", "Suspense", "Drama", "Mystery", "Romance", "Humor", "Christian", "Science and Nature", "Other", " "})
        Me.BookType.Location = New System.Drawing.Point(103, 169)
        Me.BookType.Name = "BookType"
        Me.BookType.Size = New System.Drawing.Size(139, 21)
        Me.BookType.TabIndex = 14
        '
        'AcquiredFrom
        '
        Me.AcquiredFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcquiredFrom.BackColor = System.Drawing.SystemColors.Window
        Me.AcquiredFrom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "AcquiredFrom", True))
        Me.AcquiredFrom.FormattingEnabled = True
        Me.AcquiredFrom.Items.AddRange(New Object() {"Book Store", "Friend", "Family Member", "Church Library", "Online Book Store", "College Library", "High School Library", "Public Library", "Other"})
        Me.AcquiredFrom.Location = New System.Drawing.Point(104, 35)
        Me.AcquiredFrom.Name = "AcquiredFrom"
        Me.AcquiredFrom.Size = New System.Drawing.Size(187, 21)
        Me.AcquiredFrom.TabIndex = 4
        '
        'Rating
        '
        Me.Rating.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rating.BackColor = System.Drawing.SystemColors.Window
        Me.Rating.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "Rating", True))
        Me.Rating.FormattingEnabled = True
        Me.Rating.Items.AddRange(New Object() {"Excellent Read", "Very Good Read", "Not So Good Read", "Was Poor Read"})
        Me.Rating.Location = New System.Drawing.Point(104, 115)
        Me.Rating.Name = "Rating"
        Me.Rating.Size = New System.Drawing.Size(139, 21)
        Me.Rating.TabIndex = 10
        '
        'Covertype
        '
        Me.Covertype.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Covertype.AutoCompleteCustomSource.AddRange(New String() {"Hardback", "Paperback"})
        Me.Covertype.BackColor = System.Drawing.SystemColors.Window
        Me.Covertype.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "CoverType", True))
        Me.Covertype.FormattingEnabled = True
        Me.Covertype.Items.AddRange(New Object() {"Hardback", "Paperback", "Audio", "e-Book"})
        Me.Covertype.Location = New System.Drawing.Point(87, 167)
        Me.Covertype.Name = "Covertype"
        Me.Covertype.Size = New System.Drawing.Size(168, 21)
        Me.Covertype.TabIndex = 13
        '
        'LibraryType
        '
        Me.LibraryType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LibraryType.BackColor = System.Drawing.SystemColors.Window
        Me.LibraryType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "LibraryType", True))
        Me.LibraryType.FormattingEnabled = True
        Me.LibraryType.Items.AddRange(New Object() {"Not Apply", "Local", "Out of Town"})
        Me.LibraryType.Location = New System.Drawing.Point(104, 142)
        Me.LibraryType.Name = "LibraryType"
        Me.LibraryType.Size = New System.Drawing.Size(139, 21)
        Me.LibraryType.TabIndex = 12
        '
        'CurrentValue
        '
        Me.CurrentValue.BackColor = System.Drawing.SystemColors.Window
        Me.CurrentValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "CurrentValue", True))
        Me.CurrentValue.Location = New System.Drawing.Point(103, 223)
        Me.CurrentValue.Name = "CurrentValue"
        Me.CurrentValue.Size = New System.Drawing.Size(137, 20)
        Me.CurrentValue.TabIndex = 18
        '
        'PublisherTextBox
        '
        Me.PublisherTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PublisherTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.PublisherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "Publisher", True))
        Me.PublisherTextBox.Location = New System.Drawing.Point(87, 62)
        Me.PublisherTextBox.MaxLength = 65
        Me.PublisherTextBox.Name = "PublisherTextBox"
        Me.PublisherTextBox.Size = New System.Drawing.Size(310, 20)
        Me.PublisherTextBox.TabIndex = 5
        '
        'Synopsis
        '
        Me.Synopsis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Synopsis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Synopsis.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "Synopsis", True))
        Me.Synopsis.Location = New System.Drawing.Point(71, 348)
        Me.Synopsis.MaxLength = 500
        Me.Synopsis.Multiline = True
        Me.Synopsis.Name = "Synopsis"
        Me.Synopsis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Synopsis.Size = New System.Drawing.Size(655, 63)
        Me.Synopsis.TabIndex = 24
        '
        'ISBNTextBox
        '
        Me.ISBNTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ISBNTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.ISBNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "ISBN", True))
        Me.ISBNTextBox.Location = New System.Drawing.Point(87, 35)
        Me.ISBNTextBox.MaxLength = 40
        Me.ISBNTextBox.Name = "ISBNTextBox"
        Me.ISBNTextBox.Size = New System.Drawing.Size(310, 20)
        Me.ISBNTextBox.TabIndex = 3
        '
        'AuthorTextBox
        '
        Me.AuthorTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AuthorTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.AuthorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "Author", True))
        Me.AuthorTextBox.Location = New System.Drawing.Point(104, 8)
        Me.AuthorTextBox.MaxLength = 55
        Me.AuthorTextBox.Name = "AuthorTextBox"
        Me.AuthorTextBox.Size = New System.Drawing.Size(187, 20)
        Me.AuthorTextBox.TabIndex = 2
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Location = New System.Drawing.Point(12, 53)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.IDTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Synopsis)
        Me.SplitContainer1.Panel1.Controls.Add(Label4)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1051, 418)
        Me.SplitContainer1.SplitterDistance = 737
        Me.SplitContainer1.TabIndex = 25
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer2.Location = New System.Drawing.Point(8, 6)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel1.Controls.Add(TitleLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TitleTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LocationTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(ISBNLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.CopyrightYear)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label22)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ISBNTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(PublisherLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PublisherTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Category)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Edition)
        Me.SplitContainer2.Panel1.Controls.Add(CategoryLabel)
        Me.SplitContainer2.Panel1.Controls.Add(OwnerLabel)
        Me.SplitContainer2.Panel1.Controls.Add(CoverTypeLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.OwnerTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Covertype)
        Me.SplitContainer2.Panel1.Controls.Add(CopyrightYearLabel)
        Me.SplitContainer2.Panel1.Controls.Add(LocationLabel)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.AuthorTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(IDLabel)
        Me.SplitContainer2.Panel2.Controls.Add(AuthorLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.DatePurchased)
        Me.SplitContainer2.Panel2.Controls.Add(Me.AcquiredFrom)
        Me.SplitContainer2.Panel2.Controls.Add(AcquiredFromLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CurrentValue)
        Me.SplitContainer2.Panel2.Controls.Add(CurrentValueLabel)
        Me.SplitContainer2.Panel2.Controls.Add(TotalPagesLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TotalPages)
        Me.SplitContainer2.Panel2.Controls.Add(PurchasePriceLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.PurchasePrice)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Rating)
        Me.SplitContainer2.Panel2.Controls.Add(Me.LibraryType)
        Me.SplitContainer2.Panel2.Controls.Add(RatingLabel)
        Me.SplitContainer2.Panel2.Controls.Add(DatePurchasedLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.BookType)
        Me.SplitContainer2.Panel2.Controls.Add(LibraryTypeLabel)
        Me.SplitContainer2.Panel2.Controls.Add(BookTypeLabel)
        Me.SplitContainer2.Size = New System.Drawing.Size(722, 333)
        Me.SplitContainer2.SplitterDistance = 411
        Me.SplitContainer2.TabIndex = 24
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(226, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "Label6"
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(223, 223)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Label5"
        Me.Label5.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(336, 176)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(56, 20)
        Me.TextBox1.TabIndex = 86
        Me.TextBox1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Onloan)
        Me.GroupBox1.Controls.Add(Me.DateReturned)
        Me.GroupBox1.Controls.Add(Me.Loaner)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(6, 249)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(401, 81)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OnLoan / Library Checkout Status"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 54)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(116, 13)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "Loaner / Library Name:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Status:"
        '
        'Onloan
        '
        Me.Onloan.BackColor = System.Drawing.SystemColors.Window
        Me.Onloan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "Onloan", True))
        Me.Onloan.FormattingEnabled = True
        Me.Onloan.Items.AddRange(New Object() {"Not Apply", "Loaned Out", "Borrowed", "Library Checkout", "Book Lost", "Returned to Library", "Returned to Owner"})
        Me.Onloan.Location = New System.Drawing.Point(81, 21)
        Me.Onloan.Name = "Onloan"
        Me.Onloan.Size = New System.Drawing.Size(126, 21)
        Me.Onloan.TabIndex = 19
        '
        'DateReturned
        '
        Me.DateReturned.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "DateReturned", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.DateReturned.Location = New System.Drawing.Point(318, 19)
        Me.DateReturned.Mask = "00/00/0000"
        Me.DateReturned.Name = "DateReturned"
        Me.DateReturned.Size = New System.Drawing.Size(73, 20)
        Me.DateReturned.TabIndex = 20
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(227, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 13)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Date Returned:"
        '
        'CopyrightYear
        '
        Me.CopyrightYear.BackColor = System.Drawing.SystemColors.Window
        Me.CopyrightYear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "CopyrightYear", True))
        Me.CopyrightYear.Location = New System.Drawing.Point(87, 194)
        Me.CopyrightYear.MaxLength = 4
        Me.CopyrightYear.Name = "CopyrightYear"
        Me.CopyrightYear.Size = New System.Drawing.Size(99, 20)
        Me.CopyrightYear.TabIndex = 15
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(DateBorrowedLabel)
        Me.GroupBox3.Controls.Add(Me.DateDue)
        Me.GroupBox3.Controls.Add(Me.DateBorrowed)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 249)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 81)
        Me.GroupBox3.TabIndex = 86
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Onloan / Library Checkout Status Dates"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(233, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Label7"
        Me.Label7.Visible = False
        '
        'DateDue
        '
        Me.DateDue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "DateDue", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.DateDue.Location = New System.Drawing.Point(100, 48)
        Me.DateDue.Mask = "00/00/0000"
        Me.DateDue.Name = "DateDue"
        Me.DateDue.Size = New System.Drawing.Size(74, 20)
        Me.DateDue.TabIndex = 23
        Me.DateDue.ValidatingType = GetType(Date)
        '
        'DateBorrowed
        '
        Me.DateBorrowed.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "DateBorrowed", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.DateBorrowed.Location = New System.Drawing.Point(101, 21)
        Me.DateBorrowed.Mask = "00/00/0000"
        Me.DateBorrowed.Name = "DateBorrowed"
        Me.DateBorrowed.Size = New System.Drawing.Size(73, 20)
        Me.DateBorrowed.TabIndex = 21
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 51)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 13)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Date Due:"
        '
        'DatePurchased
        '
        Me.DatePurchased.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "DatePurchased", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.DatePurchased.Location = New System.Drawing.Point(104, 197)
        Me.DatePurchased.Mask = "00/00/0000"
        Me.DatePurchased.Name = "DatePurchased"
        Me.DatePurchased.Size = New System.Drawing.Size(76, 20)
        Me.DatePurchased.TabIndex = 16
        Me.DatePurchased.ValidatingType = GetType(Date)
        '
        'TotalPages
        '
        Me.TotalPages.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalPages.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "TotalPages", True))
        Me.TotalPages.Location = New System.Drawing.Point(104, 62)
        Me.TotalPages.Name = "TotalPages"
        Me.TotalPages.Size = New System.Drawing.Size(139, 20)
        Me.TotalPages.TabIndex = 6
        '
        'IDTextBox
        '
        Me.IDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.IDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "ID", True))
        Me.IDTextBox.ForeColor = System.Drawing.SystemColors.Control
        Me.IDTextBox.Location = New System.Drawing.Point(659, 189)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(27, 13)
        Me.IDTextBox.TabIndex = 64
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.btnLoadPhoto)
        Me.GroupBox2.Controls.Add(Me.picItem)
        Me.GroupBox2.Controls.Add(Me.lblPhotoFile)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.btnPrint)
        Me.GroupBox2.Controls.Add(Me.btnEdit)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 405)
        Me.GroupBox2.TabIndex = 62
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Book Cover Image"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(185, 355)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 85
        Me.Button1.Text = "Clear Image"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 284)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Image Location:"
        '
        'picItem
        '
        Me.picItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picItem.Location = New System.Drawing.Point(8, 19)
        Me.picItem.Name = "picItem"
        Me.picItem.Size = New System.Drawing.Size(286, 262)
        Me.picItem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picItem.TabIndex = 14
        Me.picItem.TabStop = False
        '
        'lblPhotoFile
        '
        Me.lblPhotoFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPhotoFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPhotoFile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentsBindingSource, "PictureFile", True))
        Me.lblPhotoFile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPhotoFile.Location = New System.Drawing.Point(5, 300)
        Me.lblPhotoFile.Multiline = True
        Me.lblPhotoFile.Name = "lblPhotoFile"
        Me.lblPhotoFile.ReadOnly = True
        Me.lblPhotoFile.Size = New System.Drawing.Size(289, 42)
        Me.lblPhotoFile.TabIndex = 25
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(6, 355)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 26
        Me.btnPrint.TabStop = False
        Me.btnPrint.Text = "ID Card"
        Me.btnPrint.UseVisualStyleBackColor = True
        Me.btnPrint.Visible = False
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(206, 355)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 21
        Me.btnEdit.TabStop = False
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        Me.btnEdit.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'StudentsTableAdapter
        '
        Me.StudentsTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1069, 681)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip3)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.StudentsBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EasyBookTrac"
        CType(Me.StudentsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StudentsBindingNavigator.ResumeLayout(False)
        Me.StudentsBindingNavigator.PerformLayout()
        CType(Me.StudentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.picItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StudentsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents StudentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StudentDataSet As ebtapp.studentDataSet
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StudentsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AuthorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISBNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PublisherDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoverTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalPagesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OwnerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureFileDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CopyrightYearDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatePurchasedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OnloanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateBorrowedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoanerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SynopsisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurchasePriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BookTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RatingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateReturnedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibraryTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AcquiredFromDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EditionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Genre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Delete1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel8 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLoadPhoto As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Category As System.Windows.Forms.ComboBox
    Friend WithEvents Loaner As System.Windows.Forms.TextBox
    Friend WithEvents PurchasePrice As System.Windows.Forms.MaskedTextBox
    Friend WithEvents OwnerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Edition As System.Windows.Forms.ComboBox
    Friend WithEvents BookType As System.Windows.Forms.ComboBox
    Friend WithEvents AcquiredFrom As System.Windows.Forms.ComboBox
    Friend WithEvents Rating As System.Windows.Forms.ComboBox
    Friend WithEvents Covertype As System.Windows.Forms.ComboBox
    Friend WithEvents LibraryType As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentValue As System.Windows.Forms.TextBox
    Friend WithEvents PublisherTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Synopsis As System.Windows.Forms.TextBox
    Friend WithEvents ISBNTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AuthorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Onloan As System.Windows.Forms.ComboBox
    Friend WithEvents DateReturned As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CopyrightYear As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateDue As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DateBorrowed As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DatePurchased As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TotalPages As System.Windows.Forms.MaskedTextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents picItem As System.Windows.Forms.PictureBox
    Friend WithEvents lblPhotoFile As System.Windows.Forms.TextBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents StudentsTableAdapter As ebtapp.studentDataSetTableAdapters.StudentsTableAdapter
End Class
