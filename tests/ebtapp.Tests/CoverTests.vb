''' <summary>
''' Tests the cover picture: SetCover stores the file's path in the current book and ShowCover loads
''' it. The picture must follow the current book and survive a save and reopen. It must vanish when
''' cleared or when its file is missing, and the load button must be disabled once no book is left.
''' </summary>
Public Class CoverTests
    Private Shared Function MakePicture() As String
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "ebtapp-cover.png")
        ' A 4 by 6 pixel image, so a shown height of 6 proves this exact file was loaded.
        Using picture As New Drawing.Bitmap(4, 6)
            picture.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    <Fact>
    Sub LoadedCoverIsShownKeptAndFollowsTheRecord()
        WriteBooks("Dune", "Emma")
        Dim file As String = MakePicture()
        Using form As Form1 = OpenForm()
            Assert.True(form.btnLoadPhoto.Enabled)
            form.SetCover(file)
            Assert.Equal(file, form.lblPhotoFile.Text)
            Assert.Equal(6, form.picItem.Image.Height)
            form.ToolStripLabel4.PerformClick()
            ' Emma has no PictureFile, so the box empties. Back on Dune, the image is loaded again
            ' from the stored path.
            Assert.Null(form.picItem.Image)
            form.ToolStripLabel1.PerformClick()
            Assert.NotNull(form.picItem.Image)
            form.SaveToolStripButton.PerformClick()
        End Using
        Using form As Form1 = OpenForm()
            Assert.Equal(file, form.lblPhotoFile.Text)
            Assert.NotNull(form.picItem.Image)
        End Using
    End Sub

    <Fact>
    Sub CoverWhoseFileIsGoneShowsAnEmptyBox()
        Dim data As studentDataSet = WriteBooks("Dune")
        ' The path points at a file that is never made, so opening the form must show no image.
        data.Students.Rows(0)("PictureFile") = IO.Path.Combine(IO.Path.GetTempPath(), "ebtapp-no-such-cover.png")
        Call New StudentsTableAdapter().Update(data.Students)
        Using form As Form1 = OpenForm()
            Assert.Null(form.picItem.Image)
        End Using
    End Sub

    <Fact>
    Sub ClearImageEmptiesThePictureAndTheBooksFile()
        WriteBooks("Dune")
        Using form As Form1 = OpenForm()
            form.SetCover(MakePicture())
            form.Button1.PerformClick()
            Assert.Null(form.picItem.Image)
            Assert.Equal("", CType(form.StudentsBindingSource.Current, DataRowView)("PictureFile"))
        End Using
    End Sub

    <Fact>
    Sub LoadCoverImageIsDisabledOnceNoBookIsLeft()
        WriteBooks("Dune")
        Using form As Form1 = OpenForm()
            form.DeleteBook()
            Assert.False(form.btnLoadPhoto.Enabled)
        End Using
    End Sub
End Class
