''' <summary>
''' Checks start-up sign-in, the download and versioning of the category tables, the category tree's
''' Expand and Back buttons, the eBay Motors switch, and how an eBay error reaches the status bar.
''' Each test lays a fresh database, opens the main window and then reads the results back. Stored
''' reads them through the table adapters rather than through the form, so the assertions see what
''' the program wrote to the database. Joining the "program" collection makes these tests run one at
''' a time with ProgramFixture, because they share one database file, the server port and the
''' browser log.
''' </summary>
<Collection("program")>
Public Class CategoryTests

    ''' <summary>
    ''' Fills a new data set with the stored Categories, Motors and SysSetup rows, so a test can
    ''' check them after the form that wrote them has been disposed.
    ''' </summary>
    Private Shared Function Stored() As VeldadexDataSet
        Dim data As New VeldadexDataSet
        Call New CategoriesTableAdapter().Fill(data.Categories)
        Call New MotorsTableAdapter().Fill(data.Motors)
        Call New SysSetupTableAdapter().Fill(data.SysSetup)
        Return data
    End Function

    <Fact>
    Public Sub StartWithoutTokenSignsInAndStoresTheToken()
        ' A Nothing token makes start-up take the sign-in path, and the empty answer is queued
        ' before the window opens so the timer can close the dialog that start-up shows.
        ProgramFixture.ResetDatabase(Nothing)
        ProgramFixture.AnswerDialog("")
        Dim form As frmMain = Nothing
        ' OpenMain runs inside the lambda so the form can be captured while OpenedUrl watches the
        ' browser log, and the last logged line is the sign-in page.
        Dim signInPage As String = ProgramFixture.OpenedUrl(Sub() form = ProgramFixture.OpenMain())
        form.Dispose()
        Assert.StartsWith("TOKEN-", Stored().SysSetup(0).TokenID)
        Assert.Contains("runame=YOUR_RU_NAME", signInPage)
    End Sub

    <Fact>
    Public Sub CategoriesAreDownloadedOnceAndAgainForANewVersion()
        ' Token "T" skips sign-in, so start-up goes straight to the category download, and the
        ' empty Using block only runs Load and then disposes the form.
        ProgramFixture.ResetDatabase("T")
        Using form As frmMain = ProgramFixture.OpenMain()
        End Using
        Dim data As VeldadexDataSet = Stored()
        Assert.Equal(24, data.Categories.Count)
        Assert.Equal(17, data.Motors.Count)
        Assert.Equal("12", data.SysSetup(0).CategoriesVersion)
        Assert.Equal("7", data.SysSetup(0).MotorsVersion)
        ' Category 625 is a top-level category, so it has level 1 and a ParentID equal to its own
        ' ID.
        Dim cameras As VeldadexDataSet.CategoriesRow = data.Categories.Select("CategoryID = '625'")(0)
        Assert.Equal(1S, cameras.CategoryLevel)
        Assert.Equal("Cameras & Photo", cameras.CategoryName)
        Assert.Equal("625", cameras.ParentID)

        ' Same version: a second start leaves the stored rows alone.
        cameras.CategoryName = "Kept"
        ' The changed name is written back to the database, so a second start that re-downloaded
        ' version 12 would overwrite "Kept" and fail the next assertion.
        Call New CategoriesTableAdapter().Update(data.Categories)
        Using form As frmMain = ProgramFixture.OpenMain()
        End Using
        Assert.Equal("Kept", Stored().Categories.Select("CategoryID = '625'")(0)("CategoryName"))

        ' A new version on eBay replaces them.
        Dim copy As String = IO.Path.Combine(IO.Path.GetTempPath(), "catalogue-v13.xml")
        ' The copy differs from the stub catalogue only in its version, 12 becoming 13, so the
        ' server advertises a newer version. The name coming back and the count staying at 24 show
        ' that the rows were replaced, not duplicated.
        IO.File.WriteAllText(copy, IO.File.ReadAllText(IO.Path.Combine(ProgramFixture.Stubs, "catalogue.xml")).Replace("version=""12""", "version=""13"""))
        Try
            ProgramFixture.StartServer(copy)
            Using form As frmMain = ProgramFixture.OpenMain()
            End Using
            data = Stored()
            Assert.Equal("Cameras & Photo", data.Categories.Select("CategoryID = '625'")(0)("CategoryName"))
            Assert.Equal(24, data.Categories.Count)
            Assert.Equal("13", data.SysSetup(0).CategoriesVersion)
        Finally
            ' Restarting on the usual catalogue in Finally keeps version 13 away from later tests
            ' in the collection, even when an assertion here fails.
            ProgramFixture.StartServer(IO.Path.Combine(ProgramFixture.Stubs, "catalogue.xml"))
        End Try
    End Sub

    ''' <summary>
    ''' Sorts the node names (category IDs) so comparisons don't depend on the order of the tree.
    ''' </summary>
    Private Shared Function Names(ByVal nodes As TreeNodeCollection) As String()
        Return nodes.Cast(Of TreeNode)().Select(Function(node) node.Name).OrderBy(Function(id) id).ToArray()
    End Function

    <Fact>
    Public Sub ExpandAddsSubcategoriesAndBackReturnsToTheParent()
        ProgramFixture.ResetDatabase("T")
        Using form As frmMain = ProgramFixture.OpenMain()
            Dim tree As TreeView = form.TreeView1
            Assert.Equal({"1", "267", "281", "625"}, Names(tree.Nodes))
            Dim cameras As TreeNode = tree.Nodes("625")
            tree.SelectedNode = cameras
            ' Expand adds the selected category's children from the stored rows. Category 625 has
            ' three.
            form.btnExpand.PerformClick()
            Assert.Equal({"15200", "15230", "78997"}, Names(cameras.Nodes))
            Assert.True(cameras.IsExpanded)

            tree.SelectedNode = cameras.Nodes("15230")
            ' Back from a child selects its parent and collapses it again.
            form.btnBack.PerformClick()
            Assert.Same(cameras, tree.SelectedNode)
            Assert.False(cameras.IsExpanded)
        End Using
    End Sub

    <Fact>
    Public Sub EbayMotorsSwitchShowsTheMotorsCategories()
        ProgramFixture.ResetDatabase("T")
        Using form As frmMain = ProgramFixture.OpenMain()
            ' Checking the switch replaces the root nodes with the motors categories, and
            ' unchecking it brings the main roots back.
            form.chkeBayMotors.Checked = True
            Assert.Equal({"26429", "6001", "6024", "6028"}, Names(form.TreeView1.Nodes))
            form.chkeBayMotors.Checked = False
            Assert.Equal({"1", "267", "281", "625"}, Names(form.TreeView1.Nodes))
        End Using
    End Sub

    <Fact>
    Public Sub CallWithEmptyTokenShowsEbaysErrorInTheStatus()
        ProgramFixture.ResetDatabase("T")
        Using form As frmMain = ProgramFixture.OpenMain()
            ' Only the form's in-memory token is emptied, so the next call sends an empty token
            ' while the database keeps "T". The server's message is then shown as it stands.
            form.VeldadexDataSet.SysSetup(0).TokenID = ""
            form.TreeView1.SelectedNode = form.TreeView1.Nodes("625")
            ProgramFixture.Search(form)
            Assert.Equal("Auth token is invalid.", form.StatusLabel.Text)
            Assert.Equal(0, form.lvwResults.Items.Count)
        End Using
    End Sub
End Class
