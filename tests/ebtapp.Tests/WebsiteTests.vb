''' <summary>
''' Tests how Form1 stores the favorite website address in the application settings and what opening
''' it does when no address is stored.
''' </summary>
Public Class WebsiteTests
    <Fact>
    Sub StoredAddressIsKeptAndAnEmptyAnswerKeepsIt()
        WriteBooks()
        Dim address As String = "https://books.example.org/" & Guid.NewGuid().ToString()
        Using form As Form1 = OpenForm()
            form.SetWebsiteLink(address)
            form.SetWebsiteLink("  ")
        End Using
        ' Reload rereads the saved settings, so the check sees what was stored.
        Global.ebtapp.My.MySettings.Default.Reload()
        Assert.Equal(address, Global.ebtapp.My.MySettings.Default.WebsiteLink)
    End Sub

    <Fact>
    Sub FavoriteWebsiteWithNoAddressOpensNothing()
        WriteBooks()
        ' Starts from an empty stored address.
        Global.ebtapp.My.MySettings.Default.WebsiteLink = ""
        Using form As Form1 = OpenForm()
            Assert.False(form.OpenFavoriteWebsite())
        End Using
    End Sub
End Class
