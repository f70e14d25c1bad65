''' <summary>
''' Tests the My eBay watch list, the bid and won lists, and the menu that shows those lists. Each
''' list command refills the results list, and Listed reads back its item IDs sorted so that the
''' order the server returns doesn't matter. Tests that change server state restart the server
''' first, so the watch list and the bids start empty.
''' </summary>
<Collection("program")>
Public Class MyeBayTests

    Private Shared Function Listed(ByVal form As frmMain) As String()
        Return form.lvwResults.Items.Cast(Of ListViewItem)().Select(Function(row) CType(row.Tag, ItemType).ItemID).OrderBy(Function(id) id).ToArray()
    End Function

    <Fact>
    Public Sub CheckedItemsGoToTheWatchListAndComeBackInIt()
        ProgramFixture.StartServer(IO.Path.Combine(ProgramFixture.Stubs, "catalogue.xml"))
        Using form As frmMain = ItemTests.PocketWatches()
            ' Add to watch list stays disabled until a result row is checked.
            Assert.False(form.mnuWatch.Enabled)
            ProgramFixture.ResultRow(form, "110000000001").Checked = True
            ProgramFixture.ResultRow(form, "110000000003").Checked = True
            Assert.True(form.mnuWatch.Enabled)
            form.mnuWatch.PerformClick()
            ' Two checked rows are sent, and the status shows the server's count against its limit
            ' of 100.
            Assert.Equal("Watch list: 2 of 100 items", form.StatusLabel.Text)

            ' Showing the lists refills the results from the watch list, with nothing checked, so
            ' the watch menu is disabled again.
            form.mnuLists.PerformClick()
            Assert.Equal({"110000000001", "110000000003"}, Listed(form))
            Assert.False(form.mnuWatch.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub UncheckingTheLastRowDisablesAddToWatchList()
        Using form As frmMain = ItemTests.PocketWatches()
            Dim row As ListViewItem = ProgramFixture.ResultRow(form, "110000000001")
            row.Checked = True
            ' Unchecking the only checked row disables the menu again, so it stays enabled only
            ' while some row is checked.
            row.Checked = False
            Assert.False(form.mnuWatch.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BidListShowsABidPlacedAndWonListTheItemWon()
        ProgramFixture.StartServer(IO.Path.Combine(ProgramFixture.Stubs, "catalogue.xml"))
        Using form As frmMain = ItemTests.PocketWatches()
            ProgramFixture.ResultRow(form, "110000000003").Selected = True
            ' A bid of 20 on item 110000000003 puts it in the bid list. The won list then shows
            ' item 110000000010, which isn't among the search results.
            ProgramFixture.AnswerDialog("20")
            form.btnBid.PerformClick()

            form.mnuList0.PerformClick()
            Assert.Equal({"110000000003"}, Listed(form))
            form.mnuList1.PerformClick()
            Assert.Equal({"110000000010"}, Listed(form))
            Assert.Equal("Antique silver pocket watch with fob", form.lvwResults.Items(0).SubItems(1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub MyEbayShowsAndHidesTheListsMenu()
        ProgramFixture.ResetDatabase("T")
        Using form As frmMain = ProgramFixture.OpenMain()
            Assert.False(form.mnuLists.Visible)
            ' Each click on My eBay toggles whether the lists menu is visible.
            form.mnuMyeBay.PerformClick()
            Assert.True(form.mnuLists.Visible)
            form.mnuMyeBay.PerformClick()
            Assert.False(form.mnuLists.Visible)
        End Using
    End Sub
End Class
