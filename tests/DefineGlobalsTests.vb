''' <summary>
''' Checks that the shared globals start with currdir set to a single folder directly under My
''' Documents and all ten favourite slots unassigned.
''' </summary>
Public Class DefineGlobalsTests
    <Fact>
    Public Sub CurrdirIsTheFolderUnderMyDocumentsAndFavouritesStartUnassigned()
        Dim myDocuments = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Assert.StartsWith(myDocuments & "\", currdir)
        ' The rest of the path after My Documents must be exactly one folder name ending in a
        ' backslash, such as "Work\".
        Assert.Matches("^[^\\]+\\$", currdir.Substring(myDocuments.Length + 1))
        For Each slot In {favs1, favs2, favs3, favs4, favs5, favs6, favs7, favs8, favs9, favs10}
            Assert.Null(slot)
        Next
    End Sub
End Class
