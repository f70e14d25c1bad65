
''' <summary>
''' Round-trips rows through the table adapters: each test resets the database, saves with Update,
''' then reads into a fresh data set with Fill, so the asserts check stored values, not in-memory
''' rows.
''' </summary>
<Collection("program")>
Public Class TableAdapterTests

    <Fact>
    Public Sub CategoryRowSavedByUpdateComesBackThroughFill()
        ProgramFixture.ResetDatabase("T")
        Dim saved As New VeldadexDataSet
        saved.Categories.AddCategoriesRow("625", 1, "Cameras & Photo", "625")
        Dim adapter As New CategoriesTableAdapter
        adapter.Update(saved.Categories)

        ' A second data set is used because refilling the saved one would only show rows still
        ' held in memory.
        Dim loaded As New VeldadexDataSet
        adapter.Fill(loaded.Categories)
        Assert.Equal(1, loaded.Categories.Count)
        Dim row As VeldadexDataSet.CategoriesRow = loaded.Categories(0)
        Assert.Equal("625", row.CategoryID)
        Assert.Equal(1S, row.CategoryLevel)
        Assert.Equal("Cameras & Photo", row.CategoryName)
        Assert.Equal("625", row.ParentID)
    End Sub

    <Fact>
    Public Sub SysSetupChangeSavedByUpdateComesBackThroughFill()
        ProgramFixture.ResetDatabase("OLD")
        Dim adapter As New SysSetupTableAdapter
        Dim saved As New VeldadexDataSet
        adapter.Fill(saved.SysSetup)
        ' Editing a filled row marks it modified, so Update writes it as a change rather than
        ' inserting a new row.
        saved.SysSetup(0).TokenID = "NEW"
        saved.SysSetup(0).CategoriesVersion = "12"
        adapter.Update(saved.SysSetup)

        Dim loaded As New VeldadexDataSet
        adapter.Fill(loaded.SysSetup)
        Assert.Equal(1, loaded.SysSetup.Count)
        Assert.Equal("NEW", loaded.SysSetup(0).TokenID)
        Assert.Equal("12", loaded.SysSetup(0).CategoriesVersion)
    End Sub
End Class
