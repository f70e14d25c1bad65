' Stand-in for eBay's Trading API and the mail service, not the real service. eBay and the mail
' service cannot be reached here, so this console program answers the calls the program makes:
'   StandInServer.exe [port [catalogue.xml]]      (port 8642, catalogue.xml found beside the exe
'                                                   or in a folder above it, i.e. stubs/)
' It runs until it is killed. Bids and the watch list live in memory only.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Public Class Listing
    Public ID, CategoryID, Title, SubTitle, HighBidder As String
    Public Site As Integer
    Public Price, Minimum, BuyItNow As Double
    Public Bids As Integer
    Public StartTime, EndTime As Date
    Public Gallery As Boolean
End Class

Public Class CategoryRow
    Public ID, Name, ParentID As String
    Public Level As Integer
    Public Leaf As Boolean
End Class

Public Class SiteCategories
    Public Version As String
    Public Updated As Date
    Public Rows As New List(Of CategoryRow)
End Class

Public Module Server

    Public BaseUrl As String
    Public CataloguePath As String
    Public MailboxPath As String
    Public Increment As Double
    Public Items As New List(Of Listing)
    Public WatchList As New List(Of String)
    Public BidList As New List(Of String)

    ' A small blank picture served for every gallery URL.
    Private ReadOnly GalleryPng As Byte() = Convert.FromBase64String(
        "iVBORw0KGgoAAAANSUhEUgAAAEAAAAAwCAIAAAAuKetIAAAAiUlEQVR42u3awQ2AMAxD0Q7GmSE6BJMwGGc2YBNYAATEEon5kgfwUw9torY+zaXTTADLupULAAAAAAAAAABAfsAw9nqAo/RZsgMuqssZesDN9iqDGPCovcQAINY+bgAAIAvgdfuggRMAAICb2ApQ/jXqMA84TGQmMzFrFQAAAAAAAOBnAH6rfJYd3O7RxfHtq4YAAAAASUVORK5CYII=")

    Public Sub Main(args As String())
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 8642)
        CataloguePath = If(args.Length > 1, Path.GetFullPath(args(1)), FindCatalogue())
        MailboxPath = Path.Combine(Path.GetDirectoryName(CataloguePath), "mailbox.txt")
        LoadItems()
        BaseUrl = "http://localhost:" & port & "/"
        Dim listener As New HttpListener()
        listener.Prefixes.Add(BaseUrl)
        listener.Start()
        Console.WriteLine("Stand-in for eBay and the mail service on " & BaseUrl & " with " & CataloguePath)
        Do
            Dim context = listener.GetContext()
            Try
                Serve(context)
            Catch ex As Exception
                Console.WriteLine(ex.ToString())
                Try
                    context.Response.StatusCode = 500
                    context.Response.Close()
                Catch
                End Try
            End Try
        Loop
    End Sub

    Private Function FindCatalogue() As String
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Do While folder IsNot Nothing
            If File.Exists(Path.Combine(folder, "catalogue.xml")) Then Return Path.Combine(folder, "catalogue.xml")
            folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Throw New FileNotFoundException("catalogue.xml not found beside the exe or above it")
    End Function

    Private Sub Serve(context As HttpListenerContext)
        Dim request = context.Request
        Dim where = request.Url.AbsolutePath
        Console.WriteLine(request.HttpMethod & " " & request.Url.PathAndQuery)
        If where = "/" Then
            Send(context, "text/html", "<html><body><p>Stand-in for eBay's Trading API and the mail service.</p></body></html>")
        ElseIf where.Equals("/wsapi", StringComparison.OrdinalIgnoreCase) Then
            Send(context, "text/xml; charset=utf-8", Trading.Answer(request.QueryString, request.InputStream))
        ElseIf where.Equals("/EmailService.asmx", StringComparison.OrdinalIgnoreCase) Then
            Send(context, "text/xml; charset=utf-8", Mail.Answer(request.InputStream))
        ElseIf where.StartsWith("/gallery/") Then
            Send(context, "image/png", GalleryPng)
        ElseIf where.StartsWith("/item/") AndAlso FindItem(where.Substring(6)) IsNot Nothing Then
            Dim it = FindItem(where.Substring(6))
            Send(context, "text/html; charset=utf-8", "<html><head><title>" & WebUtility.HtmlEncode(it.Title) & "</title></head><body><h1>" &
                 WebUtility.HtmlEncode(it.Title) & "</h1><p>" & WebUtility.HtmlEncode(it.SubTitle) & "</p><p>Item " & it.ID &
                 ": current price " & Money(it.Price) & " USD, " & it.Bids & " bids, ends " & it.EndTime.ToString("u") &
                 "</p><p>Stand-in page, not eBay.</p></body></html>")
        Else
            context.Response.StatusCode = 404
            Send(context, "text/plain", "Not found")
        End If
    End Sub

    Private Sub Send(context As HttpListenerContext, contentType As String, text As String)
        Send(context, contentType, New UTF8Encoding(False).GetBytes(text))
    End Sub

    Private Sub Send(context As HttpListenerContext, contentType As String, data As Byte())
        context.Response.ContentType = contentType
        context.Response.ContentLength64 = data.Length
        context.Response.OutputStream.Write(data, 0, data.Length)
        context.Response.Close()
    End Sub

    Public Function Money(value As Double) As String
        Return value.ToString("0.00", CultureInfo.InvariantCulture)
    End Function

    Public Function FindItem(id As String) As Listing
        Return Items.FirstOrDefault(Function(it) it.ID = id)
    End Function

    Private Function Number(e As XElement, name As String, Optional fallback As Double = 0) As Double
        Dim a = e.Attribute(name)
        Return If(a Is Nothing, fallback, Double.Parse(a.Value, CultureInfo.InvariantCulture))
    End Function

    Private Sub LoadItems()
        Dim started = Date.UtcNow
        Dim root = XDocument.Load(CataloguePath).Root
        ' One bid increment from the catalogue, 1 by default, applies at every price here, whereas
        ' eBay's bid increment grows with the current price.
        Increment = Number(root, "increment", 1)
        For Each e In root.Element("items").Elements()
            Dim count = If(e.Name = "series", CInt(Number(e, "count")), 1)
            For n = 1 To count
                Dim it As New Listing()
                If e.Name = "series" Then
                    it.ID = (Long.Parse(e.Attribute("firstId").Value) + n - 1).ToString()
                    it.Bids = (n - 1) Mod CInt(Number(e, "bidsCycle", 1))
                Else
                    it.ID = e.Attribute("id").Value
                    it.Bids = CInt(Number(e, "bids"))
                End If
                it.Site = CInt(Number(e, "site"))
                it.CategoryID = e.Attribute("category").Value
                it.Title = e.Attribute("title").Value.Replace("{n}", n.ToString())
                it.SubTitle = If(CStr(e.Attribute("subtitle")), "").Replace("{n}", n.ToString())
                it.Price = Number(e, "price") + (n - 1) * Number(e, "priceStep")
                it.Minimum = Number(e, "minimum", it.Price + If(it.Bids > 0, Increment, 0))
                it.BuyItNow = Number(e, "buyItNow")
                it.EndTime = started.AddMinutes(Number(e, "endsIn") + (n - 1) * Number(e, "endsStep"))
                ' Every listing here starts exactly seven days before it ends, whereas on eBay a
                ' listing runs for the duration its seller chose.
                it.StartTime = it.EndTime.AddDays(-7)
                it.Gallery = CStr(e.Attribute("gallery")) = "yes" OrElse (CStr(e.Attribute("gallery")) = "odd" AndAlso n Mod 2 = 1)
                it.HighBidder = CStr(e.Attribute("highBidder"))
                Items.Add(it)
            Next
        Next
    End Sub

    ' Categories are read from the file on every call, so a changed version shows at once.
    Public Function LoadCategories(site As Integer) As SiteCategories
        Dim e = XDocument.Load(CataloguePath).Root.Elements("site").FirstOrDefault(Function(s) s.Attribute("id").Value = site.ToString())
        If e Is Nothing Then Return Nothing
        Dim result As New SiteCategories()
        result.Version = e.Attribute("version").Value
        result.Updated = Date.Parse(e.Attribute("updated").Value, CultureInfo.InvariantCulture, DateTimeStyles.AdjustToUniversal)
        For Each c In e.Descendants("category")
            Dim row As New CategoryRow()
            row.ID = c.Attribute("id").Value
            row.Name = c.Attribute("name").Value
            row.Level = c.Ancestors("category").Count() + 1
            row.ParentID = If(c.Parent.Name = "category", c.Parent.Attribute("id").Value, row.ID)
            row.Leaf = Not c.Elements("category").Any()
            result.Rows.Add(row)
        Next
        Return result
    End Function

End Module
