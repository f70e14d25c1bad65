' Stand-in for eBay's Trading API and the mail service, not the real service. This file answers
' /wsapi?callname=NAME&siteid=N: SOAP 1.1, body <NAMERequest>, answer <NAMEResponse>, with the
' element names and order that XmlSerializer expects for the program's types.
Imports System.Collections.Generic
Imports System.Collections.Specialized
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports System.Text.RegularExpressions
Imports System.Xml
Imports System.Xml.Linq
Imports <xmlns="urn:ebay:apis:eBLBaseComponents">
Imports <xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/">

Public Module Trading

    Public Const Buyer As String = "standin_buyer"

    Private Class CallFailure
        Inherits Exception
        Public Code, ShortMessage As String
        Public Sub New(code As String, shortMessage As String, longMessage As String)
            MyBase.New(longMessage)
            Me.Code = code
            Me.ShortMessage = shortMessage
        End Sub
    End Class

    Public Function Answer(query As NameValueCollection, body As Stream) As String
        Dim callName = If(query("callname"), "")
        Dim response As New XElement(GetXmlNamespace() + (callName & "Response"),
                                     <Timestamp><%= Stamp(Date.UtcNow) %></Timestamp>)
        Try
            Dim envelope = XDocument.Load(body).Root
            Dim token = envelope.<soap:Header>.<RequesterCredentials>.<eBayAuthToken>.Value
            Dim request = envelope.<soap:Body>.Elements().FirstOrDefault()
            Dim site = If(query("siteid") Is Nothing, 0, Integer.Parse(query("siteid")))
            ' Any non-empty token passes here, even one that FetchToken never issued. eBay checks
            ' the token and answers error 931 for one it did not issue or that has expired.
            If callName <> "FetchToken" AndAlso String.IsNullOrEmpty(token) Then
                Throw New CallFailure("931", "Auth token is invalid.", "Validation of the authentication token in API request failed.")
            End If
            Dim fields = CallAnswer(callName, site, request)
            ' Version is fixed at 499 here, whereas eBay reports the schema version its own
            ' servers run.
            response.Add(<Ack>Success</Ack>, <Version>499</Version>, fields)
        Catch ex As Exception
            Dim failure = TryCast(ex, CallFailure)
            If failure Is Nothing Then failure = New CallFailure("10007", "Bad request.", "The stand-in could not read the request: " & ex.Message)
            response.Add(<Ack>Failure</Ack>,
                         <Errors>
                             <ShortMessage><%= failure.ShortMessage %></ShortMessage>
                             <LongMessage><%= failure.Message %></LongMessage>
                             <ErrorCode><%= failure.Code %></ErrorCode>
                             <SeverityCode>Error</SeverityCode>
                             <ErrorClassification>RequestError</ErrorClassification>
                         </Errors>,
                         <Version>499</Version>)
        End Try
        response.Descendants().Attributes().Where(Function(a) a.IsNamespaceDeclaration).Remove()
        Dim answerXml = <soap:Envelope><soap:Body><%= response %></soap:Body></soap:Envelope>
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" & answerXml.ToString(SaveOptions.DisableFormatting)
    End Function

    Private Function CallAnswer(callName As String, site As Integer, request As XElement) As Object
        Select Case callName
            Case "FetchToken"
                If String.IsNullOrEmpty(request.<SecretID>.Value) Then Throw New CallFailure("1", "SecretID is missing.", "FetchToken needs the SecretID of the sign-in.")
                ' Here any non-empty SecretID gets a fresh random token, and the token is not
                ' remembered or checked later. eBay issues a token only after the user has
                ' completed the sign-in tied to that SecretID.
                Return {<eBayAuthToken>TOKEN-<%= Guid.NewGuid().ToString("N") %></eBayAuthToken>,
                        <HardExpirationTime><%= Stamp(Date.UtcNow.AddMonths(18)) %></HardExpirationTime>}
            Case "GetCategories"
                Dim siteText = request.<CategorySiteID>.Value
                If Not String.IsNullOrEmpty(siteText) Then site = Integer.Parse(siteText)
                Dim categories = LoadCategories(site)
                If categories Is Nothing Then Throw New CallFailure("37", "Invalid site.", "The stand-in has no categories for site " & site & ".")
                Dim all = request.<DetailLevel>.Any(Function(d) d.Value = "ReturnAll")
                Return {If(all, <CategoryArray><%= From c In categories.Rows Select
                                                   <Category>
                                                       <CategoryID><%= c.ID %></CategoryID>
                                                       <CategoryLevel><%= c.Level %></CategoryLevel>
                                                       <CategoryName><%= c.Name %></CategoryName>
                                                       <CategoryParentID><%= c.ParentID %></CategoryParentID>
                                                       <LeafCategory><%= XmlConvert.ToString(c.Leaf) %></LeafCategory>
                                                   </Category> %></CategoryArray>, Nothing),
                        <CategoryCount><%= categories.Rows.Count %></CategoryCount>,
                        <UpdateTime><%= Stamp(categories.Updated) %></UpdateTime>,
                        <CategoryVersion><%= categories.Version %></CategoryVersion>}
            Case "GetSearchResults"
                Return Search(site, request)
            Case "PlaceOffer"
                Dim it = KnownItem(request.<ItemID>.Value)
                If it.EndTime <= Date.UtcNow Then Throw New CallFailure("10729", "Bidding has ended.", "Bidding has ended on item " & it.ID & ".")
                Dim action = request.<Offer>.<Action>.Value
                ' Only Bid is taken here. eBay's PlaceOffer also accepts other actions, such as
                ' Purchase for a Buy It Now item.
                If action <> "Bid" Then Throw New CallFailure("10730", "Only bids are taken.", "The stand-in takes Action Bid only, not " & action & ".")
                Dim maxBid As Double
                If Not Double.TryParse(request.<Offer>.<MaxBid>.Value, NumberStyles.Float, CultureInfo.InvariantCulture, maxBid) Then
                    Throw New CallFailure("10731", "MaxBid is missing.", "PlaceOffer needs Offer/MaxBid.")
                End If
                If maxBid < it.Minimum Then
                    Throw New CallFailure("10732", "Your bid must be at least " & Money(it.Minimum) & " USD.",
                                          "Your maximum bid of " & Money(maxBid) & " USD is below the minimum bid of " & Money(it.Minimum) & " USD for item " & it.ID & ".")
                End If
                ' The price jumps to the old minimum and the next minimum adds the fixed
                ' increment, whatever the MaxBid. For example, with minimum 10.00 and increment 1,
                ' a MaxBid of 50 leaves price 10.00 and minimum 11.00. eBay instead uses proxy
                ' bidding: it raises the price only as far as competing bids require.
                it.Bids += 1
                it.Price = it.Minimum
                it.Minimum = it.Price + Increment
                it.HighBidder = Buyer
                If Not BidList.Contains(it.ID) Then BidList.Add(it.ID)
                Return StatusXml(it)
            Case "AddToWatchList"
                Dim ids = request.<ItemID>.Select(Function(e) e.Value).ToList()
                If ids.Count = 0 Then Throw New CallFailure("20819", "ItemID is missing.", "AddToWatchList needs at least one ItemID.")
                For Each id In ids
                    KnownItem(id)
                Next
                For Each id In ids
                    If Not WatchList.Contains(id) Then WatchList.Add(id)
                Next
                Return {<WatchListCount><%= WatchList.Count %></WatchListCount>, <WatchListMaximum>100</WatchListMaximum>}
            Case "GetMyeBayBuying"
                Dim lists As New List(Of XElement)
                If Wanted(request.<WatchList>) Then lists.Add(ItemList("WatchList", WatchList.Select(Function(id) FindItem(id))))
                If Wanted(request.<BidList>) Then lists.Add(ItemList("BidList", BidList.Select(Function(id) FindItem(id)).Where(Function(it) it.EndTime > Date.UtcNow)))
                If Wanted(request.<WonList>) Then
                    Dim won = Items.Where(Function(it) it.EndTime <= Date.UtcNow AndAlso it.HighBidder = Buyer).ToList()
                    lists.Add(<WonList>
                                  <OrderTransactionArray><%= From it In won Select
                                                             <OrderTransaction>
                                                                 <Transaction>
                                                                     <Buyer><UserID><%= Buyer %></UserID></Buyer>
                                                                     <CreatedDate><%= Stamp(it.EndTime) %></CreatedDate>
                                                                     <%= ItemXml(it) %>
                                                                     <QuantityPurchased>1</QuantityPurchased>
                                                                     <TransactionID>0</TransactionID>
                                                                     <%= Amount("TransactionPrice", it.Price) %>
                                                                 </Transaction>
                                                             </OrderTransaction> %></OrderTransactionArray>
                                  <%= PaginationXml(won.Count, Math.Max(won.Count, 1)) %>
                              </WonList>)
                End If
                Return lists
            Case Else
                Throw New CallFailure("2", "Unsupported API call.", "The API call """ & callName & """ is not answered by the stand-in.")
        End Select
    End Function

    Private Function Search(site As Integer, request As XElement) As Object
        Dim query = request.<Query>.Value
        Dim categoryID = request.<CategoryID>.Value
        If String.IsNullOrEmpty(query) AndAlso String.IsNullOrEmpty(categoryID) Then
            Throw New CallFailure("10019", "Query or CategoryID is needed.", "GetSearchResults needs a Query, a CategoryID or both.")
        End If
        Dim found = Items.Where(Function(it) it.Site = site AndAlso it.EndTime > Date.UtcNow)
        If Not String.IsNullOrEmpty(query) Then
            Dim terms = QueryTerms(query)
            found = found.Where(Function(it) terms.All(Function(t) t(it.Title)))
        End If
        If Not String.IsNullOrEmpty(categoryID) Then
            Dim categories = LoadCategories(site)
            Dim ids As New List(Of String) From {categoryID}
            For Each c In If(categories IsNot Nothing, categories.Rows, New List(Of CategoryRow))
                If ids.Contains(c.ParentID) AndAlso Not ids.Contains(c.ID) Then ids.Add(c.ID)
            Next
            found = found.Where(Function(it) ids.Contains(it.CategoryID))
        End If
        Select Case request.<Order>.Value
            Case "SortByStartDate" : found = found.OrderByDescending(Function(it) it.StartTime)
            Case "SortByCurrentBidAsc" : found = found.OrderBy(Function(it) it.Price)
            Case "SortByCurrentBidDesc", "SortByCurrentBid" : found = found.OrderByDescending(Function(it) it.Price)
            Case "SortByBidCountAsc" : found = found.OrderBy(Function(it) it.Bids)
            Case "SortByBidCountDesc" : found = found.OrderByDescending(Function(it) it.Bids)
            Case Else : found = found.OrderBy(Function(it) it.EndTime)
        End Select
        Dim perPage, page As Integer
        If Not Integer.TryParse(request.<Pagination>.<EntriesPerPage>.Value, perPage) OrElse perPage < 1 Then perPage = 100
        If Not Integer.TryParse(request.<Pagination>.<PageNumber>.Value, page) OrElse page < 1 Then page = 1
        Dim all = found.ToList()
        Dim pages = (all.Count + perPage - 1) \ perPage
        Return {<SearchResultItemArray><%= From it In all.Skip((page - 1) * perPage).Take(perPage)
                                           Select <SearchResultItem><%= ItemXml(it) %></SearchResultItem> %></SearchResultItemArray>,
                <ItemsPerPage><%= perPage %></ItemsPerPage>,
                <PageNumber><%= page %></PageNumber>,
                <HasMoreItems><%= XmlConvert.ToString(page < pages) %></HasMoreItems>,
                PaginationXml(all.Count, perPage)}
    End Function

    ' eBay's query syntax: plain words must all appear, a "quoted phrase" must appear, (a,b) needs
    ' any of them, a leading - excludes. Matched case-insensitively as whole words of the title.
    Private Function QueryTerms(query As String) As List(Of Func(Of String, Boolean))
        Dim terms As New List(Of Func(Of String, Boolean))
        For Each m As Match In Regex.Matches(query, "(?<not>-)?(?:""(?<text>[^""]*)""?|\((?<any>[^)]*)\)?|(?<text>[^\s""()]+))")
            Dim words = If(m.Groups("any").Success, m.Groups("any").Value.Split(","c), {m.Groups("text").Value})
            Dim patterns = words.Select(Function(w) w.Trim()).Where(Function(w) w <> "").
                Select(Function(w) "(?<!\w)" & Regex.Escape(w).Replace("\ ", "\s+") & "(?!\w)").ToList()
            If patterns.Count = 0 Then Continue For
            Dim negate = m.Groups("not").Success
            terms.Add(Function(title) patterns.Any(Function(p) Regex.IsMatch(title, p, RegexOptions.IgnoreCase)) <> negate)
        Next
        Return terms
    End Function

    Private Function KnownItem(id As String) As Listing
        Dim it = FindItem(id)
        If it Is Nothing Then Throw New CallFailure("17", "This item cannot be accessed.", "Item """ & id & """ is not in the stand-in's catalogue.")
        Return it
    End Function

    Private Function Wanted(list As IEnumerable(Of XElement)) As Boolean
        Return list.Any() AndAlso list.<Include>.Value <> "false"
    End Function

    Private Function ItemList(name As String, listed As IEnumerable(Of Listing)) As XElement
        Dim shown = listed.ToList()
        Return New XElement(GetXmlNamespace() + name,
                            <ItemArray><%= From it In shown Select ItemXml(it) %></ItemArray>,
                            PaginationXml(shown.Count, Math.Max(shown.Count, 1)))
    End Function

    Private Function ItemXml(it As Listing) As XElement
        Dim left = it.EndTime - Date.UtcNow
        left = If(left.Ticks > 0, TimeSpan.FromSeconds(Math.Floor(left.TotalSeconds)), TimeSpan.Zero)
        Return <Item>
                   <%= If(it.BuyItNow > 0, Amount("BuyItNowPrice", it.BuyItNow), Nothing) %>
                   <ItemID><%= it.ID %></ItemID>
                   <ListingDetails>
                       <StartTime><%= Stamp(it.StartTime) %></StartTime>
                       <EndTime><%= Stamp(it.EndTime) %></EndTime>
                       <ViewItemURL><%= BaseUrl & "item/" & it.ID %></ViewItemURL>
                   </ListingDetails>
                   <PrimaryCategory><CategoryID><%= it.CategoryID %></CategoryID></PrimaryCategory>
                   <%= StatusXml(it) %>
                   <%= If(it.SubTitle <> "", <SubTitle><%= it.SubTitle %></SubTitle>, Nothing) %>
                   <TimeLeft><%= XmlConvert.ToString(left) %></TimeLeft>
                   <Title><%= it.Title %></Title>
                   <%= If(it.Gallery, <PictureDetails><GalleryURL><%= BaseUrl & "gallery/" & it.ID & ".png" %></GalleryURL></PictureDetails>, Nothing) %>
               </Item>
    End Function

    Private Function StatusXml(it As Listing) As XElement
        Return <SellingStatus>
                   <BidCount><%= it.Bids %></BidCount>
                   <%= Amount("CurrentPrice", it.Price) %>
                   <%= If(it.HighBidder <> "", <HighBidder><UserID><%= it.HighBidder %></UserID></HighBidder>, Nothing) %>
                   <%= Amount("MinimumToBid", it.Minimum) %>
               </SellingStatus>
    End Function

    Private Function PaginationXml(entries As Integer, perPage As Integer) As XElement
        Return <PaginationResult>
                   <TotalNumberOfPages><%= (entries + perPage - 1) \ perPage %></TotalNumberOfPages>
                   <TotalNumberOfEntries><%= entries %></TotalNumberOfEntries>
               </PaginationResult>
    End Function

    Private Function Amount(name As String, value As Double) As XElement
        Return New XElement(GetXmlNamespace() + name, New XAttribute("currencyID", "USD"), Money(value))
    End Function

    Private Function Stamp(value As Date) As String
        Return value.ToUniversalTime().ToString("o", CultureInfo.InvariantCulture)
    End Function

End Module
