' Maps a series of SOAP operations onto members of a web-service client class. Each operation has
' a blocking function, two asynchronous overloads and a private completion handler. The blocking
' function passes the request object to Invoke and casts the first returned element to the
' operation's response type. The asynchronous overloads pass the request to InvokeAsync with a
' completion delegate kept in a per-operation field. When the call ends, the handler wraps the
' framework's InvokeCompletedEventArgs in an operation-specific argument object and raises the
' matching Completed event. Every operation sends the RequesterCredentials header and takes it
' back.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class eBayAPIInterfaceService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion handler for AddToItemDescription calls started through InvokeAsync. The framework
    ''' passes it an Object holding an InvokeCompletedEventArgs, so the cast below cannot be
    ''' dropped. Under the event-based asynchronous pattern it runs on the synchronization context
    ''' captured when the call was started, which lets subscribers on a UI thread touch controls
    ''' directly.
    ''' </summary>
    Private Sub OnAddToItemDescriptionOperationCompleted(ByVal arg As Object)
        ' AddToItemDescriptionCompletedEvent is the hidden field Visual Basic keeps behind the
        ' AddToItemDescriptionCompleted event. It stays Nothing until a handler is attached, so
        ' this test skips building event arguments that no one would receive.
        If (Not (Me.AddToItemDescriptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. A subscriber
            ' therefore sees exactly the outcome the framework reported, including the user state
            ' given when the call was started.
            RaiseEvent AddToItemDescriptionCompleted(Me, New AddToItemDescriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attributes send an empty SOAPAction, serialize literally and use Bare style. The request
    ''' object itself therefore becomes the SOAP body element in the urn:ebay:apis:eBLBaseComponents
    ''' namespace, and the reply is read from an AddToWatchListResponse element. The InOut header
    ''' attribute sends the RequesterCredentials member with the request and overwrites it with any
    ''' header the reply carries.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function AddToWatchList(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddToWatchListRequest As AddToWatchListRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddToWatchListResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddToWatchListResponseType
        ' Invoke looks up this method's SOAP settings by the name string, so the string must stay
        ' identical to the function name; renaming one without the other breaks the call at run
        ' time. The call blocks until the reply arrives, and a fault returned by the service comes
        ' back as a thrown SoapException, never as a return value.
        Dim results() As Object = Me.Invoke("AddToWatchList", New Object() {AddToWatchListRequest})
        ' results(0) is the deserialized AddToWatchListResponse element, so the cast only restores
        ' its static type.
        Return CType(results(0),AddToWatchListResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddToWatchListAsync(ByVal AddToWatchListRequest As AddToWatchListRequestType)
        ' Forwards with Nothing as user state. A handler then cannot tell overlapping
        ' AddToWatchList calls apart by UserState; only the two-argument overload lets it do that.
        Me.AddToWatchListAsync(AddToWatchListRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddToWatchListAsync(ByVal AddToWatchListRequest As AddToWatchListRequestType, ByVal userState As Object)
        ' The completion delegate is created on the first asynchronous AddToWatchList call and
        ' stored in the class field. Later calls reuse the same delegate instead of allocating a
        ' new one each time.
        If (Me.AddToWatchListOperationCompleted Is Nothing) Then
            Me.AddToWatchListOperationCompleted = AddressOf Me.OnAddToWatchListOperationCompleted
        End If
        ' InvokeAsync returns at once and the request is sent in the background.
        ' OnAddToWatchListOperationCompleted runs when the call finishes, fails or is canceled,
        ' with userState carried through to the event arguments.
        Me.InvokeAsync("AddToWatchList", New Object() {AddToWatchListRequest}, Me.AddToWatchListOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddToWatchListOperationCompleted(ByVal arg As Object)
        ' With no AddToWatchListCompleted handler attached, the outcome of the call, including any
        ' error, is dropped without notice.
        If (Not (Me.AddToWatchListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error holds the exception when the call failed, and Cancelled is True after
            ' CancelAsync with the same user state. In either case Results carries no usable
            ' response.
            RaiseEvent AddToWatchListCompleted(Me, New AddToWatchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function AddTransactionConfirmationItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddTransactionConfirmationItemRequest As AddTransactionConfirmationItemRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddTransactionConfirmationItemResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddTransactionConfirmationItemResponseType
        Dim results() As Object = Me.Invoke("AddTransactionConfirmationItem", New Object() {AddTransactionConfirmationItemRequest})
        Return CType(results(0),AddTransactionConfirmationItemResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddTransactionConfirmationItemAsync(ByVal AddTransactionConfirmationItemRequest As AddTransactionConfirmationItemRequestType)
        ' Traced call: AddTransactionConfirmationItemAsync(req) runs the two-argument overload
        ' with userState Nothing. That overload sends the request and later raises
        ' AddTransactionConfirmationItemCompleted with UserState Nothing.
        Me.AddTransactionConfirmationItemAsync(AddTransactionConfirmationItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddTransactionConfirmationItemAsync(ByVal AddTransactionConfirmationItemRequest As AddTransactionConfirmationItemRequestType, ByVal userState As Object)
        ' The field holds Nothing only before the first asynchronous
        ' AddTransactionConfirmationItem call; after that, this branch is skipped.
        If (Me.AddTransactionConfirmationItemOperationCompleted Is Nothing) Then
            Me.AddTransactionConfirmationItemOperationCompleted = AddressOf Me.OnAddTransactionConfirmationItemOperationCompleted
        End If
        ' Example: two calls with userState "a" and "b" run side by side, and each raised event
        ' carries its own state. A handler can therefore match replies to requests in whatever
        ' order they arrive.
        Me.InvokeAsync("AddTransactionConfirmationItem", New Object() {AddTransactionConfirmationItemRequest}, Me.AddTransactionConfirmationItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddTransactionConfirmationItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddTransactionConfirmationItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddTransactionConfirmationItemCompleted(Me, New AddTransactionConfirmationItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function ApproveLiveAuctionBidders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal ApproveLiveAuctionBiddersRequest As ApproveLiveAuctionBiddersRequestType) As <System.Xml.Serialization.XmlElementAttribute("ApproveLiveAuctionBiddersResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> ApproveLiveAuctionBiddersResponseType
        ' The array has one entry because the function has one parameter, and Invoke serializes
        ' the entries in the order of the function's parameters.
        Dim results() As Object = Me.Invoke("ApproveLiveAuctionBidders", New Object() {ApproveLiveAuctionBiddersRequest})
        Return CType(results(0),ApproveLiveAuctionBiddersResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ApproveLiveAuctionBiddersAsync(ByVal ApproveLiveAuctionBiddersRequest As ApproveLiveAuctionBiddersRequestType)
        Me.ApproveLiveAuctionBiddersAsync(ApproveLiveAuctionBiddersRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ApproveLiveAuctionBiddersAsync(ByVal ApproveLiveAuctionBiddersRequest As ApproveLiveAuctionBiddersRequestType, ByVal userState As Object)
        If (Me.ApproveLiveAuctionBiddersOperationCompleted Is Nothing) Then
            Me.ApproveLiveAuctionBiddersOperationCompleted = AddressOf Me.OnApproveLiveAuctionBiddersOperationCompleted
        End If
        ' Network failures and SOAP faults are not thrown from ApproveLiveAuctionBiddersAsync.
        ' They arrive later in the Error property of the ApproveLiveAuctionBiddersCompleted event
        ' arguments.
        Me.InvokeAsync("ApproveLiveAuctionBidders", New Object() {ApproveLiveAuctionBiddersRequest}, Me.ApproveLiveAuctionBiddersOperationCompleted, userState)
    End Sub
    
    Private Sub OnApproveLiveAuctionBiddersOperationCompleted(ByVal arg As Object)
        If (Not (Me.ApproveLiveAuctionBiddersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive Me as sender, so one handler attached to several client
            ' instances can tell which instance finished the call.
            RaiseEvent ApproveLiveAuctionBiddersCompleted(Me, New ApproveLiveAuctionBiddersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function CompleteSale(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal CompleteSaleRequest As CompleteSaleRequestType) As <System.Xml.Serialization.XmlElementAttribute("CompleteSaleResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> CompleteSaleResponseType
        ' The call blocks the calling thread for the whole round trip, up to the client's Timeout
        ' property. That is 100000 milliseconds, or 100 seconds, unless changed; once it passes, a
        ' WebException is thrown instead of a CompleteSaleResponseType being returned.
        Dim results() As Object = Me.Invoke("CompleteSale", New Object() {CompleteSaleRequest})
        Return CType(results(0),CompleteSaleResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CompleteSaleAsync(ByVal CompleteSaleRequest As CompleteSaleRequestType)
        Me.CompleteSaleAsync(CompleteSaleRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CompleteSaleAsync(ByVal CompleteSaleRequest As CompleteSaleRequestType, ByVal userState As Object)
        If (Me.CompleteSaleOperationCompleted Is Nothing) Then
            Me.CompleteSaleOperationCompleted = AddressOf Me.OnCompleteSaleOperationCompleted
        End If
        ' CancelAsync with the same userState stops a pending CompleteSale call.
        ' OnCompleteSaleOperationCompleted then reports it with Cancelled set to True.
        Me.InvokeAsync("CompleteSale", New Object() {CompleteSaleRequest}, Me.CompleteSaleOperationCompleted, userState)
    End Sub
    
    Private Sub OnCompleteSaleOperationCompleted(ByVal arg As Object)
        If (Not (Me.CompleteSaleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CompleteSaleCompleted(Me, New CompleteSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function DeleteMyMessages(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal DeleteMyMessagesRequest As DeleteMyMessagesRequestType) As <System.Xml.Serialization.XmlElementAttribute("DeleteMyMessagesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> DeleteMyMessagesResponseType
        ' HTTP-level failures, such as an unreachable server or a non-SOAP error status, surface
        ' from Invoke as a WebException. A fault returned by the service surfaces as a
        ' SoapException.
        Dim results() As Object = Me.Invoke("DeleteMyMessages", New Object() {DeleteMyMessagesRequest})
        Return CType(results(0),DeleteMyMessagesResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteMyMessagesAsync(ByVal DeleteMyMessagesRequest As DeleteMyMessagesRequestType)
        Me.DeleteMyMessagesAsync(DeleteMyMessagesRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteMyMessagesAsync(ByVal DeleteMyMessagesRequest As DeleteMyMessagesRequestType, ByVal userState As Object)
        If (Me.DeleteMyMessagesOperationCompleted Is Nothing) Then
            Me.DeleteMyMessagesOperationCompleted = AddressOf Me.OnDeleteMyMessagesOperationCompleted
        End If
        Me.InvokeAsync("DeleteMyMessages", New Object() {DeleteMyMessagesRequest}, Me.DeleteMyMessagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteMyMessagesOperationCompleted(ByVal arg As Object)
        ' Only DeleteMyMessagesCompleted is raised here, so subscribers to other operations'
        ' events never receive DeleteMyMessages results.
        If (Not (Me.DeleteMyMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteMyMessagesCompleted(Me, New DeleteMyMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function EndItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal EndItemRequest As EndItemRequestType) As <System.Xml.Serialization.XmlElementAttribute("EndItemResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> EndItemResponseType
        ' The returned EndItemResponseType is the only return value. By the time it returns, the
        ' RequesterCredentials member may also have been replaced from the reply header.
        Dim results() As Object = Me.Invoke("EndItem", New Object() {EndItemRequest})
        Return CType(results(0),EndItemResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EndItemAsync(ByVal EndItemRequest As EndItemRequestType)
        Me.EndItemAsync(EndItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EndItemAsync(ByVal EndItemRequest As EndItemRequestType, ByVal userState As Object)
        ' Sharing one delegate across concurrent EndItem calls works because each call's own data
        ' travels in its userState and event arguments, not in the delegate.
        If (Me.EndItemOperationCompleted Is Nothing) Then
            Me.EndItemOperationCompleted = AddressOf Me.OnEndItemOperationCompleted
        End If
        Me.InvokeAsync("EndItem", New Object() {EndItemRequest}, Me.EndItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnEndItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.EndItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EndItemCompleted(Me, New EndItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function FetchToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal FetchTokenRequest As FetchTokenRequestType) As <System.Xml.Serialization.XmlElementAttribute("FetchTokenResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> FetchTokenResponseType
        ' Invoke posts to the address in the client's Url property. The operation name only
        ' selects which method's SOAP settings apply, not the endpoint.
        Dim results() As Object = Me.Invoke("FetchToken", New Object() {FetchTokenRequest})
        Return CType(results(0),FetchTokenResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FetchTokenAsync(ByVal FetchTokenRequest As FetchTokenRequestType)
        Me.FetchTokenAsync(FetchTokenRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FetchTokenAsync(ByVal FetchTokenRequest As FetchTokenRequestType, ByVal userState As Object)
        If (Me.FetchTokenOperationCompleted Is Nothing) Then
            Me.FetchTokenOperationCompleted = AddressOf Me.OnFetchTokenOperationCompleted
        End If
        Me.InvokeAsync("FetchToken", New Object() {FetchTokenRequest}, Me.FetchTokenOperationCompleted, userState)
    End Sub
    
    Private Sub OnFetchTokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.FetchTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is the same object that was passed to FetchTokenAsync, so a subscriber can
            ' compare it by reference to find the request this reply belongs to.
            RaiseEvent FetchTokenCompleted(Me, New FetchTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function GetAccount(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetAccountRequest As GetAccountRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetAccountResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetAccountResponseType
        ' Calling GetAccount from a UI thread freezes that thread until the reply arrives.
        ' GetAccountAsync keeps the thread free and reports back through GetAccountCompleted.
        Dim results() As Object = Me.Invoke("GetAccount", New Object() {GetAccountRequest})
        Return CType(results(0),GetAccountResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAccountAsync(ByVal GetAccountRequest As GetAccountRequestType)
        Me.GetAccountAsync(GetAccountRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAccountAsync(ByVal GetAccountRequest As GetAccountRequestType, ByVal userState As Object)
        If (Me.GetAccountOperationCompleted Is Nothing) Then
            Me.GetAccountOperationCompleted = AddressOf Me.OnGetAccountOperationCompleted
        End If
        Me.InvokeAsync("GetAccount", New Object() {GetAccountRequest}, Me.GetAccountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAccountOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAccountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAccountCompleted(Me, New GetAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function GetAdFormatLeads(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetAdFormatLeadsRequest As GetAdFormatLeadsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetAdFormatLeadsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetAdFormatLeadsResponseType
        Dim results() As Object = Me.Invoke("GetAdFormatLeads", New Object() {GetAdFormatLeadsRequest})
        Return CType(results(0),GetAdFormatLeadsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAdFormatLeadsAsync(ByVal GetAdFormatLeadsRequest As GetAdFormatLeadsRequestType)
        Me.GetAdFormatLeadsAsync(GetAdFormatLeadsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAdFormatLeadsAsync(ByVal GetAdFormatLeadsRequest As GetAdFormatLeadsRequestType, ByVal userState As Object)
        ' Attaching or detaching GetAdFormatLeadsCompleted handlers never touches this delegate.
        ' The event and the stored completion delegate are separate, and the handler checks the
        ' event on its own.
        If (Me.GetAdFormatLeadsOperationCompleted Is Nothing) Then
            Me.GetAdFormatLeadsOperationCompleted = AddressOf Me.OnGetAdFormatLeadsOperationCompleted
        End If
        Me.InvokeAsync("GetAdFormatLeads", New Object() {GetAdFormatLeadsRequest}, Me.GetAdFormatLeadsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAdFormatLeadsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAdFormatLeadsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetAdFormatLeadsCompletedEventArgs receives the whole Results array rather than
            ' results(0). The blocking GetAdFormatLeads, by contrast, casts the first entry
            ' itself.
            RaiseEvent GetAdFormatLeadsCompleted(Me, New GetAdFormatLeadsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function GetAllBidders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetAllBiddersRequest As GetAllBiddersRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetAllBiddersResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetAllBiddersResponseType
        Dim results() As Object = Me.Invoke("GetAllBidders", New Object() {GetAllBiddersRequest})
        Return CType(results(0),GetAllBiddersResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAllBiddersAsync(ByVal GetAllBiddersRequest As GetAllBiddersRequestType)
        Me.GetAllBiddersAsync(GetAllBiddersRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAllBiddersAsync(ByVal GetAllBiddersRequest As GetAllBiddersRequestType, ByVal userState As Object)
        If (Me.GetAllBiddersOperationCompleted Is Nothing) Then
            Me.GetAllBiddersOperationCompleted = AddressOf Me.OnGetAllBiddersOperationCompleted
        End If
        ' Each GetAllBidders call that completes produces its own GetAllBiddersCompleted event,
        ' even when several calls share the stored delegate.
        Me.InvokeAsync("GetAllBidders", New Object() {GetAllBiddersRequest}, Me.GetAllBiddersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAllBiddersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAllBiddersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAllBiddersCompleted(Me, New GetAllBiddersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function GetApiAccessRules(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetApiAccessRulesRequest As GetApiAccessRulesRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetApiAccessRulesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetApiAccessRulesResponseType
        ' The RequesterCredentials member is read when each request is built. One client instance
        ' therefore sends the same credentials to every operation until that member is changed or
        ' replaced by a reply header.
        Dim results() As Object = Me.Invoke("GetApiAccessRules", New Object() {GetApiAccessRulesRequest})
        Return CType(results(0),GetApiAccessRulesResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApiAccessRulesAsync(ByVal GetApiAccessRulesRequest As GetApiAccessRulesRequestType)
        Me.GetApiAccessRulesAsync(GetApiAccessRulesRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApiAccessRulesAsync(ByVal GetApiAccessRulesRequest As GetApiAccessRulesRequestType, ByVal userState As Object)
        If (Me.GetApiAccessRulesOperationCompleted Is Nothing) Then
            Me.GetApiAccessRulesOperationCompleted = AddressOf Me.OnGetApiAccessRulesOperationCompleted
        End If
        Me.InvokeAsync("GetApiAccessRules", New Object() {GetApiAccessRulesRequest}, Me.GetApiAccessRulesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApiAccessRulesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetApiAccessRulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetApiAccessRulesCompleted(Me, New GetApiAccessRulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function GetAttributesCS(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetAttributesCSRequest As GetAttributesCSRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetAttributesCSResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetAttributesCSResponseType
        ' The reply body must carry the GetAttributesCSResponse element named in the return
        ' attribute for deserialization into GetAttributesCSResponseType to succeed. Otherwise
        ' Invoke throws instead of returning.
        Dim results() As Object = Me.Invoke("GetAttributesCS", New Object() {GetAttributesCSRequest})
        Return CType(results(0),GetAttributesCSResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAttributesCSAsync(ByVal GetAttributesCSRequest As GetAttributesCSRequestType)
        Me.GetAttributesCSAsync(GetAttributesCSRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAttributesCSAsync(ByVal GetAttributesCSRequest As GetAttributesCSRequestType, ByVal userState As Object)
        If (Me.GetAttributesCSOperationCompleted Is Nothing) Then
            Me.GetAttributesCSOperationCompleted = AddressOf Me.OnGetAttributesCSOperationCompleted
        End If
        ' The userState passed here is also the key CancelAsync takes to stop this GetAttributesCS
        ' call.
        Me.InvokeAsync("GetAttributesCS", New Object() {GetAttributesCSRequest}, Me.GetAttributesCSOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAttributesCSOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAttributesCSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised only while at least one GetAttributesCSCompleted handler is
            ' attached. A handler attached after the call finished does not receive its result.
            RaiseEvent GetAttributesCSCompleted(Me, New GetAttributesCSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
