<Collection("program")>
Public Class SearchTests

    ' Shows only the given search boxes, with their words; the other boxes keep a word that
    ' would match nothing, so a hidden box that leaked into the query would empty the results.
    Private Shared Sub Words(ByVal form As frmMain, ByVal exact As String, ByVal all As String, ByVal any As String, ByVal none As String)
        ' Each tuple holds a box's check box, its text box and its words, and Nothing words leaves
        ' that box off.
        Dim boxes = {Tuple.Create(form.CheckBox1, form.txtExact, exact), Tuple.Create(form.CheckBox2, form.txtAnd, all),
                     Tuple.Create(form.CheckBox3, form.txtOr, any), Tuple.Create(form.CheckBox4, form.txtNot, none)}
        For Each box In boxes
            box.Item1.Checked = box.Item3 IsNot Nothing
            ' Checking a box must also show its text box, and this is asserted on every change.
            Assert.Equal(box.Item1.Checked, box.Item2.Visible)
            box.Item2.Text = If(box.Item3, "zeppelin")
        Next
        ' The largest expected count is 241, so the 500 maximum keeps the counts from being
        ' capped.
        form.rdoMax500.Checked = True
    End Sub

    Private Shared Function Count(ByVal form As frmMain) As Integer
        ProgramFixture.Search(form)
        Return form.lvwResults.Items.Count
    End Function

    <Fact>
    Public Sub EachSearchBoxAndTheirMixReachEbayInItsSyntax()
        ProgramFixture.ResetDatabase("T")
        Using form As frmMain = ProgramFixture.OpenMain()
            Words(form, "film camera", Nothing, Nothing, Nothing)
            Assert.Equal(111, Count(form))
            Words(form, Nothing, "pocket watch", Nothing, Nothing)
            Assert.Equal(4, Count(form))
            ' camera together with either rangefinder or folding gives 110 of the 111 film-camera
            ' matches.
            Words(form, Nothing, "camera", "rangefinder folding", Nothing)
            Assert.Equal(110, Count(form))
            Words(form, Nothing, "vintage", Nothing, "folding")
            Assert.Equal(60, Count(form))
            ' The exact phrase minus "antique" leaves 1 of the 4 pocket watches.
            Words(form, "pocket watch", Nothing, Nothing, "antique")
            Assert.Equal(1, Count(form))
            Assert.Equal("1 items found", form.StatusLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SearchByWordsAndCategoryFillsTheColumns()
        ProgramFixture.ResetDatabase("T")
        Using form As frmMain = ProgramFixture.OpenMain()
            ' Selecting category 281 narrows the 4 pocket watches to 3.
            form.TreeView1.SelectedNode = form.TreeView1.Nodes("281")
            Words(form, Nothing, "pocket watch", Nothing, Nothing)
            Assert.Equal(3, Count(form))
            Dim row As ListViewItem = ProgramFixture.ResultRow(form, "110000000001")
            Assert.Equal({"", "Antique brass pocket watch", "$120.00", "$45.00"}, row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Take(4).Select(Function(cell) cell.Text).ToArray())
            ' Time left reads 0 days and 2 hours, with minutes left open because they depend on
            ' when the search runs.
            Assert.Matches("^0d 2h [0-5]?[0-9]m$", row.SubItems(4).Text)
            Assert.Equal("6", row.SubItems(5).Text)
            Assert.Equal("Yes", row.SubItems(6).Text)
            Assert.Equal("", ProgramFixture.ResultRow(form, "110000000002").SubItems(6).Text)
            Assert.Equal("Antique brass pocket watch", CType(row.Tag, ItemType).Title)
        End Using
    End Sub

    <Fact>
    Public Sub SortOrderAndMaximumReachEbay()
        ProgramFixture.ResetDatabase("T")
        Using form As frmMain = ProgramFixture.OpenMain()
            Words(form, Nothing, "camera", Nothing, Nothing)
            form.rdoMax200.Checked = True
            form.rdoSortByCurrentBidDesc.Checked = True
            ' There are 241 camera items, so the 200 maximum caps the list. The prices must
            ' already be in descending order.
            Assert.Equal(200, Count(form))
            Dim prices = form.lvwResults.Items.Cast(Of ListViewItem)().Select(Function(row) CType(row.Tag, ItemType).SellingStatus.CurrentPrice.Value).ToList()
            Assert.Equal(prices.OrderByDescending(Function(price) price), prices)
            form.rdoSortByCurrentBidAsc.Checked = True
            form.rdoMax500.Checked = True
            Assert.Equal(241, Count(form))
            ' Sorting ascending puts the cheapest camera, at 6.00, first.
            Assert.Equal(6.0, CType(form.lvwResults.Items(0).Tag, ItemType).SellingStatus.CurrentPrice.Value)
            ' Rows past the list's visible area scroll into view.
            form.lvwResults.Items(240).EnsureVisible()
            Application.DoEvents()
            ' A top item past index 0 shows that the list actually scrolled.
            Assert.True(form.lvwResults.TopItem.Index > 0)
        End Using
    End Sub

    <Fact>
    Public Sub EbayMotorsSearchesTheMotorsSite()
        ProgramFixture.ResetDatabase("T")
        Using form As frmMain = ProgramFixture.OpenMain()
            Words(form, Nothing, "classic", Nothing, Nothing)
            form.chkeBayMotors.Checked = True
            Assert.Equal(4, Count(form))
            ' On the Motors site, every stub item ID begins with 13.
            Assert.All(form.lvwResults.Items.Cast(Of ListViewItem)(), Sub(row) Assert.StartsWith("13", CType(row.Tag, ItemType).ItemID))
        End Using
    End Sub

    <Fact>
    Public Sub EmptySearchShowsEbaysError()
        ProgramFixture.ResetDatabase("T")
        Using form As frmMain = ProgramFixture.OpenMain()
            ' With every box off and no category selected, the search sends neither words nor a
            ' category, and the server's error reaches the status bar.
            Words(form, Nothing, Nothing, Nothing, Nothing)
            Assert.Equal(0, Count(form))
            Assert.Equal("Query or CategoryID is needed.", form.StatusLabel.Text)
        End Using
    End Sub
End Class
