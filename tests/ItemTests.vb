''' <summary>
''' Exercises the item panel, the list of viewed items, the browser menus and bidding, using the
''' four pocket-watch results. PocketWatches builds that starting state with a fresh database, the
''' all-words box holding "pocket watch" and one completed search, and the My eBay tests reuse it.
''' Viewed reads the item IDs stored in the viewed list's tags, keeping the list's own order because
''' that order is what gets asserted.
''' </summary>
<Collection("program")>
Public Class ItemTests

    ' The main window with the four pocket-watch items in the results.
    Friend Shared Function PocketWatches() As frmMain
        ProgramFixture.ResetDatabase("T")
        Dim form As frmMain = ProgramFixture.OpenMain()
        ' Turning on CheckBox2 brings the all-words box into the search.
        form.CheckBox2.Checked = True
        form.txtAnd.Text = "pocket watch"
        ProgramFixture.Search(form)
        Return form
    End Function

    Private Shared Function Viewed(ByVal form As frmMain) As String()
        Return form.lvwPrevious.Items.Cast(Of ListViewItem)().Select(Function(row) CType(row.Tag, ItemType).ItemID).ToArray()
    End Function

    <Fact>
    Public Sub SelectingResultsShowsTheItemAndListsEachOnce()
        Using form As frmMain = PocketWatches()
            Assert.False(form.btnClearList.Visible)
            ' Selecting a result row fills the item panel. Item 110000000001 has a picture and
            ' shows the detail and bid buttons.
            ProgramFixture.ResultRow(form, "110000000001").Selected = True
            Assert.Contains("110000000001", form.lblItemNumber.Text)
            Assert.Equal("Key wound, runs well", form.lblSubTitle.Text)
            Assert.True(form.PictureBox1.Visible)
            Assert.True(form.btnDetail.Visible)
            Assert.True(form.btnBid.Visible)

            ProgramFixture.ResultRow(form, "110000000002").Selected = True
            ' Item 110000000002 shows no picture, so the picture box hides again.
            Assert.False(form.PictureBox1.Visible)
            ProgramFixture.ResultRow(form, "110000000001").Selected = True
            ' Selecting 110000000001 again doesn't add it twice. The list keeps each item once, in
            ' the order it was first viewed.
            Assert.Equal({"110000000001", "110000000002"}, Viewed(form))
            Assert.True(form.btnViewPrev.Visible And form.btnRemove.Visible And form.btnClearList.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ViewRemoveAndClearWorkOnTheViewedList()
        Using form As frmMain = PocketWatches()
            ProgramFixture.ResultRow(form, "110000000001").Selected = True
            ProgramFixture.ResultRow(form, "110000000002").Selected = True
            ProgramFixture.ResultRow(form, "110000000003").Selected = True

            ' Viewing the first entry brings item 110000000001 back, and Remove then drops that
            ' selected entry.
            form.lvwPrevious.Items(0).Selected = True
            form.btnViewPrev.PerformClick()
            Assert.Contains("110000000001", form.lblItemNumber.Text)

            form.btnRemove.PerformClick()
            Assert.Equal({"110000000002", "110000000003"}, Viewed(form))

            form.btnClearList.PerformClick()
            Assert.Empty(Viewed(form))
            ' After Clear, the three list buttons are hidden again, as they were before anything
            ' was viewed.
            Assert.False(form.btnViewPrev.Visible Or form.btnRemove.Visible Or form.btnClearList.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub BrowserMenusOpenTheirPages()
        Using form As frmMain = PocketWatches()
            ProgramFixture.ResultRow(form, "110000000003").Selected = True
            Assert.Equal("http://localhost:8642/item/110000000003", ProgramFixture.OpenedUrl(AddressOf form.btnDetail.PerformClick))
            Assert.Equal("http://www.ebay.com/", ProgramFixture.OpenedUrl(AddressOf form.mnueBay.PerformClick))
            Assert.Equal("http://localhost:8642/item/110000000003", ProgramFixture.OpenedUrl(AddressOf form.mnuView.PerformClick))
            Assert.Equal("http://www.auctionhelper.example/", ProgramFixture.OpenedUrl(AddressOf form.mnuVeldadex.PerformClick))
            ' Exit disposes the form, so the Using block's own Dispose has nothing left to do.
            form.mnuExit.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub BidAtTheMinimumCountsAndOneUnderItShowsEbaysError()
        ' A fresh server starts with no bids, so bids from earlier tests can't raise the minimum
        ' above 46.00.
        ProgramFixture.StartServer(IO.Path.Combine(ProgramFixture.Stubs, "catalogue.xml"))
        Using form As frmMain = PocketWatches()
            ProgramFixture.ResultRow(form, "110000000001").Selected = True
            form.StatusLabel.Text = ""
            ' Nothing cancels the bid dialog, and the status that was cleared just before stays
            ' empty, which shows no bid was sent.
            ProgramFixture.AnswerDialog(Nothing)
            form.btnBid.PerformClick()
            Assert.Equal("", form.StatusLabel.Text)

            ProgramFixture.AnswerDialog("45.99")
            form.btnBid.PerformClick()
            ' 45.99 is one cent under the 46.00 minimum, and the server's message is shown as it
            ' stands.
            Assert.Equal("Your bid must be at least 46.00 USD.", form.StatusLabel.Text)

            ProgramFixture.AnswerDialog("46")
            form.btnBid.PerformClick()
            ' A bid of 46 meets the minimum, and the status reports the new price and the bid
            ' count.
            Assert.Equal("Bid placed. Current price $46.00, 7 bids", form.StatusLabel.Text)
        End Using
    End Sub
End Class
