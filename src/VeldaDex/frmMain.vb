' Runs a desktop eBay search-and-bid front end. At load it fills the local category and setup
' tables, gets a user token if none is stored, refreshes both category sets when eBay's version
' changed, then builds the top level of the category tree. Searches are captured on the UI thread
' into the shared Search fields and paged through on a BackgroundWorker, with each page handed
' back through ProgressChanged to fill the results list. Every eBay call goes through eBayService
' for its URL and credentials and through Failed for error display, and selected results are kept
' as ItemType objects in list item Tags for viewing, bidding and watching.
Imports VeldaDex.com.ebay.developer
Namespace Global.VeldaDex
Partial Class frmMain

    ''' <summary>
    ''' Item last shown by ShowItem; the bid button and the view handlers act on it.
    ''' </summary>
    Private CurrentItem As ItemType
    ''' <summary>
    ''' Written by Search before the worker starts and read by DoWork, so the worker never touches
    ''' form controls; the IsBusy check keeps a running search from having it replaced.
    ''' </summary>
    Private SearchRequest As GetSearchResultsRequestType
    Private SearchMaximum As Integer
    ''' <summary>
    ''' Site ID captured with the request, so toggling the Motors box mid-search doesn't switch
    ''' sites.
    ''' </summary>
    Private SearchSite As Integer

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowMessage("Opening the local database...")
        ' The tables must be filled before SysRow is read, since SysRow indexes row 0 of SysSetup.
        CategoriesTableAdapter.Fill(VeldadexDataSet.Categories)
        MotorsTableAdapter.Fill(VeldadexDataSet.Motors)
        SysTableAdapter.Fill(VeldadexDataSet.SysSetup)

        ' A token is needed before the category calls below, which send it in their headers.
        If SysRow.IsTokenIDNull OrElse SysRow.TokenID = "" Then
            ShowMessage("Signing in to eBay...")
            ' The same random session ID goes to the sign-in page and to FetchToken, which links
            ' the browser sign-in to the token request; the message box holds the app until the
            ' user has finished in the browser.
            Dim secretID As String = Guid.NewGuid.ToString
            OpenSignInPage(secretID)
            MsgBox("Please sign in to eBay in the browser window, then click OK.", MsgBoxStyle.Information, "Sign in to eBay")
            SignIn(secretID)
        End If

        ShowMessage("Checking eBay categories...")
        RefreshCategories(0)
        ShowMessage("Checking eBay Motors categories...")
        RefreshCategories(100)

        ShowMessage("Loading categories...")
        LoadTree()
    End Sub

    ' Writes what start-up is doing on the splash screen, which runs on a thread of its own.
    Private Sub ShowMessage(ByVal message As String)
        Dim splash As SplashScreen = CType(My.Application.SplashScreen, SplashScreen)
        If splash Is Nothing Then Exit Sub
        If splash.InvokeRequired Then
            ' Invoke re-enters this method on the splash thread, where InvokeRequired is False and
            ' the Else branch does the update.
            splash.Invoke(New Action(Of String)(AddressOf ShowMessage), message)
        Else
            ' Under Mono the splash screen shares this thread, so it is raised and painted here.
            splash.lblMsg.Text = message
            splash.BringToFront()
            Application.DoEvents()
        End If
    End Sub

    Private Function SysRow() As VeldadexDataSet.SysSetupRow
        ' Assumes SysSetup holds at least one row; every setting and the token live in that first
        ' row.
        Return VeldadexDataSet.SysSetup(0)
    End Function

    Private Function SiteID() As Integer
        ' Site 100 selects the Motors table and site ID; 0 the main site.
        If chkeBayMotors.Checked Then Return 100
        Return 0
    End Function

    ' Builds the client for one call: the call name and site go in the URL, the token and keys in the header.
    Private Function eBayService(ByVal callName As String, ByVal site As Integer) As eBayAPIInterfaceService
        Dim service As New eBayAPIInterfaceService
        service.Url = My.Settings.ServerURL & "?callname=" & callName & "&siteid=" & site & "&appid=" & My.Settings.AppID & "&version=" & My.Settings.APIVersion & "&routing=default"
        service.RequesterCredentials = New CustomSecurityHeaderType
        ' Left out when no token is stored, as during the first FetchToken.
        If Not SysRow.IsTokenIDNull Then service.RequesterCredentials.eBayAuthToken = SysRow.TokenID
        service.RequesterCredentials.Credentials = New UserIdPasswordType
        service.RequesterCredentials.Credentials.AppId = My.Settings.AppID
        service.RequesterCredentials.Credentials.DevId = My.Settings.DevID
        service.RequesterCredentials.Credentials.AuthCert = My.Settings.CertID
        Return service
    End Function

    ' Shows eBay's error and returns True when the call failed.
    Private Function Failed(ByVal response As AbstractResponseType) As Boolean
        ' Only the first error's text is shown; warnings and success both return False.
        If response.Ack = AckCodeType.Failure Then
            StatusLabel.Text = response.Errors(0).ShortMessage
            Return True
        End If
        Return False
    End Function

    Private Sub OpenURL(ByVal url As String)
        ' The Mono.Runtime type resolves only when running on Mono.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            ' Mono's Process.Start fails for URLs, so the desktop opens them.
            Process.Start("xdg-open", url)
        Else
            Process.Start(url)
        End If
    End Sub

    Private Sub OpenSignInPage(ByVal secretID As String)
        OpenURL("https://signin.ebay.com/ws/eBayISAPI.dll?SignIn&runame=" & My.Settings.RuName & "&SessID=" & secretID)
    End Sub

    Private Sub SignIn(ByVal secretID As String)
        Dim service As eBayAPIInterfaceService = eBayService("FetchToken", 0)
        ' FetchToken identifies the application by RuName in Username, alongside the keys set by
        ' eBayService.
        service.RequesterCredentials.Credentials.Username = My.Settings.RuName
        Dim request As New FetchTokenRequestType
        request.Version = My.Settings.APIVersion
        request.SecretID = secretID
        Dim response As FetchTokenResponseType = service.FetchToken(request)
        If Failed(response) Then Exit Sub
        SysRow.TokenID = response.eBayAuthToken
        SysTableAdapter.Update(VeldadexDataSet.SysSetup)
    End Sub

    Private Function CategoryTable(ByVal site As Integer) As DataTable
        If site = 100 Then Return VeldadexDataSet.Motors
        Return VeldadexDataSet.Categories
    End Function

    ' Downloads the site's categories when eBay's version differs from the stored one or the table is empty.
    Private Sub RefreshCategories(ByVal site As Integer)
        Dim table As DataTable = CategoryTable(site)
        Dim versionColumn As String = "CategoriesVersion"
        If site = 100 Then versionColumn = "MotorsVersion"

        Dim request As New GetCategoriesRequestType
        request.Version = My.Settings.APIVersion
        request.CategorySiteID = site.ToString
        Dim response As GetCategoriesResponseType = eBayService("GetCategories", site).GetCategories(request)
        If Failed(response) Then Exit Sub
        ' The first call has no DetailLevel, so it returns just the version; the full download
        ' below runs only if the version differs from the one saved in SysSetup or the table is
        ' empty.
        If response.CategoryVersion = SysRow(versionColumn).ToString AndAlso table.Rows.Count > 0 Then Exit Sub

        request.DetailLevel = New DetailLevelCodeType() {DetailLevelCodeType.ReturnAll}
        response = eBayService("GetCategories", site).GetCategories(request)
        If Failed(response) Then Exit Sub

        ' Rows are marked deleted, not removed, so the adapter Update deletes them from the
        ' database; walking backwards keeps indexes valid when a deleted row that was only added
        ' locally drops out of the collection.
        For i As Integer = table.Rows.Count - 1 To 0 Step -1
            table.Rows(i).Delete()
        Next
        For Each category As CategoryType In response.CategoryArray
            ' Nothing lets RecID number itself.
            table.Rows.Add(Nothing, category.CategoryID, category.CategoryLevel, category.CategoryName, category.CategoryParentID(0))
        Next
        ' The version is saved only after the new rows are in, so a failed download leaves the old
        ' version and a retry on the next start.
        SysRow(versionColumn) = response.CategoryVersion

        If site = 100 Then
            MotorsTableAdapter.Update(VeldadexDataSet.Motors)
        Else
            CategoriesTableAdapter.Update(VeldadexDataSet.Categories)
        End If
        SysTableAdapter.Update(VeldadexDataSet.SysSetup)
    End Sub

    Private Sub LoadTree()
        TreeView1.Nodes.Clear()
        For Each row As DataRow In CategoryTable(SiteID).Rows
            ' Each node's Name is its CategoryID, which ExpandCategory matches against ParentID
            ' and BuildSearchRequest sends as the category.
            If row("CategoryLevel") = 1 Then TreeView1.Nodes.Add(row("CategoryID"), row("CategoryName"))
        Next
    End Sub

    Private Sub ExpandCategory(ByVal node As TreeNode)
        ' Children are rebuilt from the table on every expand, so repeated expands don't add
        ' duplicates.
        node.Nodes.Clear()
        For Each row As DataRow In CategoryTable(SiteID).Rows
            ' A row whose parent is itself would otherwise appear as its own child.
            If row("ParentID") = node.Name AndAlso row("CategoryID") <> node.Name Then node.Nodes.Add(row("CategoryID"), row("CategoryName"))
        Next
        node.Expand()
    End Sub

    Private Sub chkeBayMotors_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkeBayMotors.CheckedChanged
        ' Rebuilds the tree from the other site's table; any selection and expanded nodes are
        ' lost.
        LoadTree()
    End Sub

    Private Sub btnExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpand.Click
        If TreeView1.SelectedNode IsNot Nothing Then ExpandCategory(TreeView1.SelectedNode)
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' A top-level node has no parent to go back to.
        If TreeView1.SelectedNode Is Nothing OrElse TreeView1.SelectedNode.Parent Is Nothing Then Exit Sub
        TreeView1.SelectedNode = TreeView1.SelectedNode.Parent
        TreeView1.SelectedNode.Collapse()
    End Sub

    Private Sub CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged
        ' Hidden boxes keep their text, but BuildQuery skips any box whose check box is clear.
        txtExact.Visible = CheckBox1.Checked
        txtAnd.Visible = CheckBox2.Checked
        txtOr.Visible = CheckBox3.Checked
        txtNot.Visible = CheckBox4.Checked
    End Sub

    ' eBay's query syntax: "exact phrase" all words (any,words) -none -words
    Private Function BuildQuery() As String
        ' Example: exact "red car", all "vintage", any "ford chevy", none "toy model" gives "red
        ' car" vintage (ford,chevy) -toy -model.
        Dim query As String = ""
        If CheckBox1.Checked AndAlso txtExact.Text.Trim <> "" Then query &= " """ & txtExact.Text.Trim & """"
        If CheckBox2.Checked AndAlso txtAnd.Text.Trim <> "" Then query &= " " & txtAnd.Text.Trim
        If CheckBox3.Checked AndAlso txtOr.Text.Trim <> "" Then query &= " (" & String.Join(",", txtOr.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)) & ")"
        If CheckBox4.Checked AndAlso txtNot.Text.Trim <> "" Then query &= " -" & String.Join(" -", txtNot.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries))
        Return query.Trim
    End Function

    Private Function CheckedRadio(ByVal box As GroupBox) As RadioButton
        ' Every control in the group box must be a RadioButton, or the loop's cast fails; Nothing
        ' means none is checked.
        For Each radio As RadioButton In box.Controls
            If radio.Checked Then Return radio
        Next
        Return Nothing
    End Function

    Private Function BuildSearchRequest() As GetSearchResultsRequestType
        Dim request As New GetSearchResultsRequestType
        request.Version = My.Settings.APIVersion
        request.Query = BuildQuery()
        If TreeView1.SelectedNode IsNot Nothing Then request.CategoryID = TreeView1.SelectedNode.Name
        ' The checked radio button's name, less its first three characters, must be a member name
        ' of SearchSortOrderCodeType, since Enum.Parse throws for any other text.
        request.Order = [Enum].Parse(GetType(SearchSortOrderCodeType), CheckedRadio(GroupBox3).Name.Substring(3))
        request.OrderSpecified = True
        request.Pagination = New PaginationType
        request.Pagination.EntriesPerPage = 100
        request.Pagination.EntriesPerPageSpecified = True
        ' PageNumber itself is set per page by DoWork.
        request.Pagination.PageNumberSpecified = True
        Return request
    End Function

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Search()
    End Sub

    Private Sub Search()
        If BackgroundWorker1.IsBusy Then Exit Sub
        SearchRequest = BuildSearchRequest()
        ' The page limit comes from the checked radio button's Tag, read as a number of items.
        SearchMaximum = CInt(CheckedRadio(GroupBox5).Tag)
        SearchSite = SiteID()
        lvwResults.Items.Clear()
        mnuWatch.Enabled = False
        StatusLabel.Text = "Searching eBay..."
        BackgroundWorker1.WorkerReportsProgress = True
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim service As eBayAPIInterfaceService = eBayService("GetSearchResults", SearchSite)
        Dim response As GetSearchResultsResponseType = Nothing
        ' Pages are fetched 100 items at a time up to the chosen maximum by integer division: 500
        ' gives pages 1 to 5, 250 gives pages 1 and 2; the loop stops early once eBay reports no
        ' more items.
        For page As Integer = 1 To SearchMaximum \ 100
            SearchRequest.Pagination.PageNumber = page
            response = service.GetSearchResults(SearchRequest)
            ' Each page is passed to ProgressChanged, which runs on the UI thread and can touch
            ' the list; the page number rides in the percentage argument.
            BackgroundWorker1.ReportProgress(page, response)
            If Not response.HasMoreItems Then Exit For
        Next
        ' Only the last page's response reaches RunWorkerCompleted for the error check.
        e.Result = response
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' UserState is the page response from DoWork; ProgressPercentage is its page number, not a
        ' percentage.
        Dim response As GetSearchResultsResponseType = e.UserState
        If response.SearchResultItemArray IsNot Nothing Then
            For Each result As SearchResultItemType In response.SearchResultItemArray
                AddResultRow(result.Item)
            Next
        End If
        StatusLabel.Text = "Page " & e.ProgressPercentage & ": " & lvwResults.Items.Count & " items so far..."
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            StatusLabel.Text = e.Error.Message
        ElseIf Not Failed(e.Result) Then
            StatusLabel.Text = lvwResults.Items.Count & " items found"
        End If
    End Sub

    Private Function Money(ByVal amount As AmountType) As String
        ' Zero and missing amounts both show blank, so an item with no Buy It Now price has an
        ' empty cell.
        If amount Is Nothing OrElse amount.Value = 0 Then Return ""
        ' Example: 1234.5 becomes $1,234.50.
        Return "$" & Format(amount.Value, "#,##0.00")
    End Function

    ' xs:duration such as P1DT2H30M0S becomes 1d 2h 30m
    Private Function TimeLeftText(ByVal timeLeft As String) As String
        If timeLeft = "" Then Return ""
        ' XmlConvert parses the ISO duration; seconds are dropped from the display.
        Dim span As TimeSpan = System.Xml.XmlConvert.ToTimeSpan(timeLeft)
        Return span.Days & "d " & span.Hours & "h " & span.Minutes & "m"
    End Function

    Private Sub AddResultRow(ByVal item As ItemType)
        ' The first column is blank; it carries the row's check box used by AddToWatchList.
        Dim row As ListViewItem = lvwResults.Items.Add("")
        row.SubItems.Add(item.Title)
        row.SubItems.Add(Money(item.BuyItNowPrice))
        row.SubItems.Add(Money(item.SellingStatus.CurrentPrice))
        row.SubItems.Add(TimeLeftText(item.TimeLeft))
        row.SubItems.Add(item.SellingStatus.BidCount)
        If item.PictureDetails IsNot Nothing AndAlso item.PictureDetails.GalleryURL <> "" Then row.SubItems.Add("Yes") Else row.SubItems.Add("")
        ' The whole item is kept in the Tag for ShowItem and AddToWatchList.
        row.Tag = item
    End Sub

    Private Sub lvwResults_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwResults.SelectedIndexChanged
        If lvwResults.SelectedItems.Count > 0 Then ShowItem(lvwResults.SelectedItems(0).Tag)
    End Sub

    Private Sub ShowItem(ByVal item As ItemType)
        CurrentItem = item
        If item.PictureDetails IsNot Nothing AndAlso item.PictureDetails.GalleryURL <> "" Then
            PictureBox1.Load(item.PictureDetails.GalleryURL)
            PictureBox1.Visible = True
        Else
            PictureBox1.Visible = False
        End If
        lblItemNumber.Text = "Item number: " & item.ItemID
        lblSubTitle.Text = item.SubTitle
        btnDetail.Visible = True
        btnBid.Visible = True

        ' The history list is keyed by ItemID, so an item viewed twice is listed once.
        If Not lvwPrevious.Items.ContainsKey(item.ItemID) Then lvwPrevious.Items.Add(item.ItemID, item.Title, -1).Tag = item
        ShowListButtons()
    End Sub

    Private Sub ShowListButtons()
        btnViewPrev.Visible = lvwPrevious.Items.Count > 0
        btnRemove.Visible = lvwPrevious.Items.Count > 0
        btnClearList.Visible = lvwPrevious.Items.Count > 0
    End Sub

    Private Sub btnViewPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewPrev.Click
        If lvwPrevious.SelectedItems.Count > 0 Then ShowItem(lvwPrevious.SelectedItems(0).Tag)
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If lvwPrevious.SelectedItems.Count > 0 Then lvwPrevious.SelectedItems(0).Remove()
        ShowListButtons()
    End Sub

    Private Sub btnClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearList.Click
        lvwPrevious.Items.Clear()
        ShowListButtons()
    End Sub

    Private Sub mnuView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuView.Click, btnDetail.Click
        If CurrentItem IsNot Nothing Then OpenURL(CurrentItem.ListingDetails.ViewItemURL)
    End Sub

    Private Sub mnueBay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnueBay.Click
        OpenURL("http://www.ebay.com/")
    End Sub

    Private Sub mnuVeldadex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVeldadex.Click
        OpenURL("http://www.auctionhelper.example/")
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub btnBid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBid.Click
        Dim maxBid As String = InputBox("Your maximum bid (US $):", "Place a Bid")
        If maxBid = "" Then Exit Sub
        ' Val reads the leading number: "12.50" gives 12.5 and text with no leading digits gives
        ' 0. An empty reply, as from Cancel, places no bid.
        PlaceBid(CurrentItem.ItemID, Val(maxBid))
    End Sub

    Private Sub PlaceBid(ByVal itemID As String, ByVal maxBid As Double)
        Dim request As New PlaceOfferRequestType
        request.Version = My.Settings.APIVersion
        request.ItemID = itemID
        request.Offer = New OfferType
        request.Offer.Action = BidActionCodeType.Bid
        request.Offer.ActionSpecified = True
        request.Offer.MaxBid = New AmountType
        request.Offer.MaxBid.Value = maxBid
        request.Offer.MaxBid.currencyID = CurrencyCodeType.USD
        ' The bid is for one unit in US dollars, whatever site is selected.
        request.Offer.Quantity = 1
        request.Offer.QuantitySpecified = True
        Dim response As PlaceOfferResponseType = eBayService("PlaceOffer", SiteID).PlaceOffer(request)
        If Failed(response) Then Exit Sub
        StatusLabel.Text = "Bid placed. Current price " & Money(response.SellingStatus.CurrentPrice) & ", " & response.SellingStatus.BidCount & " bids"
    End Sub

    Private Sub lvwResults_ItemChecked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvwResults.ItemChecked
        mnuWatch.Enabled = lvwResults.CheckedItems.Count > 0
    End Sub

    Private Sub mnuWatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWatch.Click
        AddToWatchList()
    End Sub

    Private Sub AddToWatchList()
        Dim itemIDs As New List(Of String)
        ' All checked results go to eBay in a single request.
        For Each row As ListViewItem In lvwResults.CheckedItems
            itemIDs.Add(CType(row.Tag, ItemType).ItemID)
        Next
        Dim request As New AddToWatchListRequestType
        request.Version = My.Settings.APIVersion
        request.ItemID = itemIDs.ToArray
        Dim response As AddToWatchListResponseType = eBayService("AddToWatchList", SiteID).AddToWatchList(request)
        If Failed(response) Then Exit Sub
        StatusLabel.Text = "Watch list: " & response.WatchListCount & " of " & response.WatchListMaximum & " items"
    End Sub

    Private Sub mnuMyeBay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMyeBay.CheckedChanged
        mnuLists.Visible = mnuMyeBay.Checked
    End Sub

    Private Sub mnuLists_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLists.Click
        ShowMyeBayList("WatchList")
    End Sub

    Private Sub mnuList0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuList0.Click
        ShowMyeBayList("BidList")
    End Sub

    Private Sub mnuList1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuList1.Click
        ShowMyeBayList("WonList")
    End Sub

    ' list is WatchList, BidList or WonList
    Private Sub ShowMyeBayList(ByVal list As String)
        ' The same customization object is set on just one list, so the response fills only that
        ' list.
        Dim include As New ItemListCustomizationType
        include.Include = True
        include.IncludeSpecified = True
        Dim request As New GetMyeBayBuyingRequestType
        request.Version = My.Settings.APIVersion
        Select Case list
            Case "WatchList" : request.WatchList = include
            Case "BidList" : request.BidList = include
            Case "WonList" : request.WonList = include
        End Select
        Dim response As GetMyeBayBuyingResponseType = eBayService("GetMyeBayBuying", SiteID).GetMyeBayBuying(request)
        If Failed(response) Then Exit Sub

        lvwResults.Items.Clear()
        mnuWatch.Enabled = False
        ' Won items arrive inside order transactions, so they are unwrapped differently from watch
        ' and bid lists.
        If list = "WonList" Then
            If response.WonList IsNot Nothing AndAlso response.WonList.OrderTransactionArray IsNot Nothing Then
                For Each won As OrderTransactionType In response.WonList.OrderTransactionArray
                    AddResultRow(won.Transaction.Item)
                Next
            End If
        Else
            ' Watch list is the default; the bid list replaces it when requested.
            Dim items As PaginatedItemArrayType = response.WatchList
            If list = "BidList" Then items = response.BidList
            If items IsNot Nothing AndAlso items.ItemArray IsNot Nothing Then
                For Each item As ItemType In items.ItemArray
                    AddResultRow(item)
                Next
            End If
        End If
        StatusLabel.Text = lvwResults.Items.Count & " items"
    End Sub

End Class
End Namespace
