' Exposes a group of SOAP operations as client calls on a web-service proxy built on
' SoapHttpClientProtocol. Each operation has a blocking function, a one-argument async sub and a
' two-argument async sub. The blocking function sends the request object through Invoke and casts
' the first result. The one-argument sub forwards with no user state. The two-argument sub starts
' InvokeAsync with a completion callback that is created on first use and then cached. When an
' async call finishes, a private handler turns the framework's completion arguments into an
' operation-specific event, raised only when a handler is attached. Every operation declares the
' RequesterCredentials header as InOut, so the proxy's current header value goes out with each
' request and is replaced by the header the service returns.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class eBayAPIInterfaceService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetAttributesXSL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetAttributesXSLRequest As GetAttributesXSLRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetAttributesXSLResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetAttributesXSLResponseType
        ' Invoke finds this method's SOAP attributes by the name given and writes the request as
        ' the bare body element in the eBL namespace. It then blocks until the reply arrives and
        ' deserializes it. A SOAP fault or transport failure surfaces here as an exception, not as
        ' a returned value.
        Dim results() As Object = Me.Invoke("GetAttributesXSL", New Object() {GetAttributesXSLRequest})
        ' With one bare parameter and no ByRef arguments, the reply yields a one-element array, so
        ' index 0 is the GetAttributesXSLResponse element. Option Strict forbids implicit
        ' narrowing from Object, so the cast is explicit, and CType throws if the payload is not
        ' this response type.
        Return CType(results(0),GetAttributesXSLResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAttributesXSLAsync(ByVal GetAttributesXSLRequest As GetAttributesXSLRequestType)
        ' Forwards Nothing as the user state, so completion handlers cannot tell concurrent
        ' GetAttributesXSL calls apart. Callers running several at once should use the
        ' two-argument overload with a distinct state per call.
        Me.GetAttributesXSLAsync(GetAttributesXSLRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAttributesXSLAsync(ByVal GetAttributesXSLRequest As GetAttributesXSLRequestType, ByVal userState As Object)
        ' The delegate is allocated only on the first async call and reused by every later one on
        ' this proxy instance.
        If (Me.GetAttributesXSLOperationCompleted Is Nothing) Then
            ' Points the callback at the private handler below, which converts the raw completion
            ' into the public GetAttributesXSLCompleted event.
            Me.GetAttributesXSLOperationCompleted = AddressOf Me.OnGetAttributesXSLOperationCompleted
        End If
        ' InvokeAsync returns at once. The framework later calls the cached callback with an
        ' InvokeCompletedEventArgs, posted through the synchronization context current at this
        ' call, so UI callers get the event on their own thread. userState travels unchanged to
        ' the event.
        Me.InvokeAsync("GetAttributesXSL", New Object() {GetAttributesXSLRequest}, Me.GetAttributesXSLOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Takes Object because the callback is a SendOrPostCallback, whose single parameter is
    ''' untyped.
    ''' </summary>
    Private Sub OnGetAttributesXSLOperationCompleted(ByVal arg As Object)
        ' GetAttributesXSLCompletedEvent is the backing delegate Visual Basic generates for the
        ' GetAttributesXSLCompleted event. When no handler is attached, the completion is dropped
        ' without building event arguments.
        If (Not (Me.GetAttributesXSLCompletedEvent) Is Nothing) Then
            ' Casting recovers Results, Error, Cancelled and UserState. A failed call does not
            ' throw here; its exception arrives in Error for handlers to inspect.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The proxy itself is the sender. If a caller starts two calls with user states 1 and
            ' 2, it receives one event per call, each carrying back its own 1 or 2, and that is
            ' how replies are matched to requests.
            RaiseEvent GetAttributesXSLCompleted(Me, New GetAttributesXSLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetBestOffers(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetBestOffersRequest As GetBestOffersRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetBestOffersResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetBestOffersResponseType
        ' The string must equal this method's own name, because Invoke looks up the namespace,
        ' header and binding settings by it. Renaming one without the other makes the call fail at
        ' run time.
        Dim results() As Object = Me.Invoke("GetBestOffers", New Object() {GetBestOffersRequest})
        ' Index 0 holds the deserialized GetBestOffersResponse. A type mismatch raises
        ' InvalidCastException instead of returning Nothing.
        Return CType(results(0),GetBestOffersResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBestOffersAsync(ByVal GetBestOffersRequest As GetBestOffersRequestType)
        ' Convenience overload: Nothing becomes the user state, so the event's UserState will be
        ' Nothing.
        Me.GetBestOffersAsync(GetBestOffersRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBestOffersAsync(ByVal GetBestOffersRequest As GetBestOffersRequestType, ByVal userState As Object)
        ' Lazy creation keeps one SendOrPostCallback per proxy for GetBestOffers, shared by all
        ' outstanding calls of this operation.
        If (Me.GetBestOffersOperationCompleted Is Nothing) Then
            Me.GetBestOffersOperationCompleted = AddressOf Me.OnGetBestOffersOperationCompleted
        End If
        ' The parameter array holds exactly one element, matching the single bare parameter, and
        ' the cached callback receives the completion.
        Me.InvokeAsync("GetBestOffers", New Object() {GetBestOffersRequest}, Me.GetBestOffersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished GetBestOffers async call, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub OnGetBestOffersOperationCompleted(ByVal arg As Object)
        ' Checking the event's backing field first avoids creating event arguments when nobody
        ' listens.
        If (Not (Me.GetBestOffersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is handed over unopened; reading the typed response is left to
            ' GetBestOffersCompletedEventArgs, and handlers should check Error and Cancelled
            ' first.
            RaiseEvent GetBestOffersCompleted(Me, New GetBestOffersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetBidderList(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetBidderListRequest As GetBidderListRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetBidderListResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetBidderListResponseType
        ' Declares the same two attributes as its neighbours in the opposite order; attribute
        ' order has no effect, so the header and literal-bare binding match the other operations.
        Dim results() As Object = Me.Invoke("GetBidderList", New Object() {GetBidderListRequest})
        ' The single result is the GetBidderListResponse element named in the return attribute; a
        ' different element would fail the cast.
        Return CType(results(0),GetBidderListResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBidderListAsync(ByVal GetBidderListRequest As GetBidderListRequestType)
        ' Passing Nothing keeps this overload stateless; all its callers share one undistinguished
        ' UserState.
        Me.GetBidderListAsync(GetBidderListRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBidderListAsync(ByVal GetBidderListRequest As GetBidderListRequestType, ByVal userState As Object)
        ' Only the first GetBidderList async call creates the delegate; the field then stays set
        ' for the proxy's lifetime.
        If (Me.GetBidderListOperationCompleted Is Nothing) Then
            Me.GetBidderListOperationCompleted = AddressOf Me.OnGetBidderListOperationCompleted
        End If
        ' Nothing is awaited here; any network error is reported later through the completion
        ' event, not thrown from this sub.
        Me.InvokeAsync("GetBidderList", New Object() {GetBidderListRequest}, Me.GetBidderListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Private, so it can be reached only through the callback registered above, not called by
    ''' users of the proxy.
    ''' </summary>
    Private Sub OnGetBidderListOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the finished call's result and error are silently discarded.
        If (Not (Me.GetBidderListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Packs the four completion values into the operation-specific event argument type
            ' before raising GetBidderListCompleted.
            RaiseEvent GetBidderListCompleted(Me, New GetBidderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCategories(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetCategoriesRequest As GetCategoriesRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetCategoriesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetCategoriesResponseType
        ' Blocks the calling thread for the full round trip; on a UI thread the async overloads
        ' avoid freezing it.
        Dim results() As Object = Me.Invoke("GetCategories", New Object() {GetCategoriesRequest})
        ' A one-element result array is expected, so index 0 is the whole GetCategoriesResponse.
        Return CType(results(0),GetCategoriesResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCategoriesAsync(ByVal GetCategoriesRequest As GetCategoriesRequestType)
        ' Delegates to the two-argument overload with no state, so its lazy callback setup is
        ' shared.
        Me.GetCategoriesAsync(GetCategoriesRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCategoriesAsync(ByVal GetCategoriesRequest As GetCategoriesRequestType, ByVal userState As Object)
        ' Null check so repeated GetCategories calls reuse the same callback instead of allocating
        ' a new one.
        If (Me.GetCategoriesOperationCompleted Is Nothing) Then
            Me.GetCategoriesOperationCompleted = AddressOf Me.OnGetCategoriesOperationCompleted
        End If
        ' The request object is serialized when the call is issued, so changes made to it
        ' afterwards do not affect the message on the wire.
        Me.InvokeAsync("GetCategories", New Object() {GetCategoriesRequest}, Me.GetCategoriesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCategoriesOperationCompleted(ByVal arg As Object)
        ' Tests the compiler-generated backing field because Visual Basic has no direct syntax for
        ' checking whether an event has handlers.
        If (Not (Me.GetCategoriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true only when the pending call was cancelled; handlers should check it
            ' and Error before reading a result.
            RaiseEvent GetCategoriesCompleted(Me, New GetCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCategory2CS(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetCategory2CSRequest As GetCategory2CSRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetCategory2CSResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetCategory2CSResponseType
        ' The operation string matches the method name GetCategory2CS exactly, including the
        ' digit, since lookup is by name.
        Dim results() As Object = Me.Invoke("GetCategory2CS", New Object() {GetCategory2CSRequest})
        ' Casts the sole deserialized element to GetCategory2CSResponseType.
        Return CType(results(0),GetCategory2CSResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCategory2CSAsync(ByVal GetCategory2CSRequest As GetCategory2CSRequestType)
        ' No user state is supplied, so concurrent GetCategory2CS events cannot be matched to
        ' their requests.
        Me.GetCategory2CSAsync(GetCategory2CSRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCategory2CSAsync(ByVal GetCategory2CSRequest As GetCategory2CSRequestType, ByVal userState As Object)
        ' Creates the callback on first need; without it, InvokeAsync would have no way to reach
        ' the private handler.
        If (Me.GetCategory2CSOperationCompleted Is Nothing) Then
            Me.GetCategory2CSOperationCompleted = AddressOf Me.OnGetCategory2CSOperationCompleted
        End If
        ' Returns before the request is sent over the network; completion is signalled only
        ' through GetCategory2CSCompleted.
        Me.InvokeAsync("GetCategory2CS", New Object() {GetCategory2CSRequest}, Me.GetCategory2CSOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCategory2CSOperationCompleted(ByVal arg As Object)
        ' Without this guard, raising with no handlers would still allocate event arguments to no
        ' purpose.
        If (Not (Me.GetCategory2CSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The proxy passes itself as sender, so one handler shared by several proxies can tell
            ' which one finished.
            RaiseEvent GetCategory2CSCompleted(Me, New GetCategory2CSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetCategory2FinanceOffer(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetCategory2FinanceOfferRequest As GetCategory2FinanceOfferRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetCategory2FinanceOfferResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetCategory2FinanceOfferResponseType
        ' Sends the GetCategory2FinanceOffer request and waits. The RequesterCredentials header is
        ' written from the proxy's field before sending and refreshed from the reply afterwards.
        Dim results() As Object = Me.Invoke("GetCategory2FinanceOffer", New Object() {GetCategory2FinanceOfferRequest})
        ' Index 0 holds the deserialized response; any other element type fails the explicit cast.
        Return CType(results(0),GetCategory2FinanceOfferResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCategory2FinanceOfferAsync(ByVal GetCategory2FinanceOfferRequest As GetCategory2FinanceOfferRequestType)
        ' Shorthand for starting the call with a Nothing user state.
        Me.GetCategory2FinanceOfferAsync(GetCategory2FinanceOfferRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCategory2FinanceOfferAsync(ByVal GetCategory2FinanceOfferRequest As GetCategory2FinanceOfferRequestType, ByVal userState As Object)
        ' The callback is created once per proxy and then reused for every
        ' GetCategory2FinanceOffer async call.
        If (Me.GetCategory2FinanceOfferOperationCompleted Is Nothing) Then
            Me.GetCategory2FinanceOfferOperationCompleted = AddressOf Me.OnGetCategory2FinanceOfferOperationCompleted
        End If
        ' Starts the exchange and returns at once; the outcome arrives later in
        ' GetCategory2FinanceOfferCompleted.
        Me.InvokeAsync("GetCategory2FinanceOffer", New Object() {GetCategory2FinanceOfferRequest}, Me.GetCategory2FinanceOfferOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCategory2FinanceOfferOperationCompleted(ByVal arg As Object)
        ' Skips all work when no code is subscribed to GetCategory2FinanceOfferCompleted.
        If (Not (Me.GetCategory2FinanceOfferCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the exception, cancellation flag and caller state unchanged, so handlers
            ' see exactly what the framework reported.
            RaiseEvent GetCategory2FinanceOfferCompleted(Me, New GetCategory2FinanceOfferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCategoryFeatures(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetCategoryFeaturesRequest As GetCategoryFeaturesRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetCategoryFeaturesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetCategoryFeaturesResponseType
        ' Invoke serializes the request as literal XML shaped by its XmlElement attributes rather
        ' than SOAP-encoded, and returns the decoded reply parts.
        Dim results() As Object = Me.Invoke("GetCategoryFeatures", New Object() {GetCategoryFeaturesRequest})
        ' GetCategoryFeaturesResponse is the only element of the reply, hence index 0.
        Return CType(results(0),GetCategoryFeaturesResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCategoryFeaturesAsync(ByVal GetCategoryFeaturesRequest As GetCategoryFeaturesRequestType)
        ' Equivalent to the two-argument call with userState Nothing.
        Me.GetCategoryFeaturesAsync(GetCategoryFeaturesRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCategoryFeaturesAsync(ByVal GetCategoryFeaturesRequest As GetCategoryFeaturesRequestType, ByVal userState As Object)
        ' Lazily binds OnGetCategoryFeaturesOperationCompleted as the shared completion callback.
        If (Me.GetCategoryFeaturesOperationCompleted Is Nothing) Then
            Me.GetCategoryFeaturesOperationCompleted = AddressOf Me.OnGetCategoryFeaturesOperationCompleted
        End If
        ' userState is never inspected here; it is simply handed back in the completion event.
        Me.InvokeAsync("GetCategoryFeatures", New Object() {GetCategoryFeaturesRequest}, Me.GetCategoryFeaturesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCategoryFeaturesOperationCompleted(ByVal arg As Object)
        ' If nobody listens, the completion is dropped and any error it carried goes unobserved.
        If (Not (Me.GetCategoryFeaturesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised through the synchronization context captured when the call started.
            RaiseEvent GetCategoryFeaturesCompleted(Me, New GetCategoryFeaturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetCategoryListings(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetCategoryListingsRequest As GetCategoryListingsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetCategoryListingsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetCategoryListingsResponseType
        ' The name string ties this call to this method's own attributes; Invoke fails if it does
        ' not match a proxy method.
        Dim results() As Object = Me.Invoke("GetCategoryListings", New Object() {GetCategoryListingsRequest})
        ' Explicit cast of the lone result to GetCategoryListingsResponseType.
        Return CType(results(0),GetCategoryListingsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCategoryListingsAsync(ByVal GetCategoryListingsRequest As GetCategoryListingsRequestType)
        ' Forwards with no state; event handlers will see UserState as Nothing.
        Me.GetCategoryListingsAsync(GetCategoryListingsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCategoryListingsAsync(ByVal GetCategoryListingsRequest As GetCategoryListingsRequestType, ByVal userState As Object)
        ' The cached delegate is set only once.
        If (Me.GetCategoryListingsOperationCompleted Is Nothing) Then
            Me.GetCategoryListingsOperationCompleted = AddressOf Me.OnGetCategoryListingsOperationCompleted
        End If
        ' Issues the GetCategoryListings request without waiting; completion goes through the
        ' private handler.
        Me.InvokeAsync("GetCategoryListings", New Object() {GetCategoryListingsRequest}, Me.GetCategoryListingsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCategoryListingsOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before converting the completion arguments.
        If (Not (Me.GetCategoryListingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the framework results in the typed event arguments for
            ' GetCategoryListingsCompleted.
            RaiseEvent GetCategoryListingsCompleted(Me, New GetCategoryListingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCategoryMappings(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetCategoryMappingsRequest As GetCategoryMappingsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetCategoryMappingsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetCategoryMappingsResponseType
        ' Blocking round trip for GetCategoryMappings; faults are thrown as exceptions.
        Dim results() As Object = Me.Invoke("GetCategoryMappings", New Object() {GetCategoryMappingsRequest})
        ' The single returned element is cast to the mappings response type.
        Return CType(results(0),GetCategoryMappingsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCategoryMappingsAsync(ByVal GetCategoryMappingsRequest As GetCategoryMappingsRequestType)
        ' Starts the call with no correlation state.
        Me.GetCategoryMappingsAsync(GetCategoryMappingsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCategoryMappingsAsync(ByVal GetCategoryMappingsRequest As GetCategoryMappingsRequestType, ByVal userState As Object)
        If (Me.GetCategoryMappingsOperationCompleted Is Nothing) Then
            ' Assigned only when still Nothing, so the same callback serves every later
            ' GetCategoryMappings call.
            Me.GetCategoryMappingsOperationCompleted = AddressOf Me.OnGetCategoryMappingsOperationCompleted
        End If
        ' The four arguments are the operation name, the one-element request array, the callback
        ' and the caller's state.
        Me.InvokeAsync("GetCategoryMappings", New Object() {GetCategoryMappingsRequest}, Me.GetCategoryMappingsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCategoryMappingsOperationCompleted(ByVal arg As Object)
        ' No handlers means no event and no allocation.
        If (Not (Me.GetCategoryMappingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState into
            ' GetCategoryMappingsCompletedEventArgs.
            RaiseEvent GetCategoryMappingsCompleted(Me, New GetCategoryMappingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetChallengeToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetChallengeTokenRequest As GetChallengeTokenRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetChallengeTokenResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetChallengeTokenResponseType
        ' Sends the challenge-token request and waits for the reply, exchanging the
        ' RequesterCredentials header both ways.
        Dim results() As Object = Me.Invoke("GetChallengeToken", New Object() {GetChallengeTokenRequest})
        ' The first and only result is the GetChallengeTokenResponse element.
        Return CType(results(0),GetChallengeTokenResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetChallengeTokenAsync(ByVal GetChallengeTokenRequest As GetChallengeTokenRequestType)
        ' Stateless shorthand for the two-argument async overload.
        Me.GetChallengeTokenAsync(GetChallengeTokenRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetChallengeTokenAsync(ByVal GetChallengeTokenRequest As GetChallengeTokenRequestType, ByVal userState As Object)
        If (Me.GetChallengeTokenOperationCompleted Is Nothing) Then
            ' One delegate per proxy, created at first use.
            Me.GetChallengeTokenOperationCompleted = AddressOf Me.OnGetChallengeTokenOperationCompleted
        End If
        ' Returns at once; the token arrives later through GetChallengeTokenCompleted.
        Me.InvokeAsync("GetChallengeToken", New Object() {GetChallengeTokenRequest}, Me.GetChallengeTokenOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetChallengeTokenOperationCompleted(ByVal arg As Object)
        ' Checks the backing field of GetChallengeTokenCompleted before doing any work.
        If (Not (Me.GetChallengeTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments carry the caller's state back so the reply can be matched to its
            ' request.
            RaiseEvent GetChallengeTokenCompleted(Me, New GetChallengeTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetCharities(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetCharitiesRequest As GetCharitiesRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetCharitiesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetCharitiesResponseType
        ' Sends the charities request synchronously and returns the decoded reply parts.
        Dim results() As Object = Me.Invoke("GetCharities", New Object() {GetCharitiesRequest})
        ' Casts the one-element reply to GetCharitiesResponseType.
        Return CType(results(0),GetCharitiesResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCharitiesAsync(ByVal GetCharitiesRequest As GetCharitiesRequestType)
        ' Passes Nothing as the user state.
        Me.GetCharitiesAsync(GetCharitiesRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCharitiesAsync(ByVal GetCharitiesRequest As GetCharitiesRequestType, ByVal userState As Object)
        ' Creates the completion delegate only if no earlier GetCharities async call has done so.
        If (Me.GetCharitiesOperationCompleted Is Nothing) Then
            Me.GetCharitiesOperationCompleted = AddressOf Me.OnGetCharitiesOperationCompleted
        End If
        ' Asynchronous start; errors surface in the event's Error value, not as exceptions here.
        Me.InvokeAsync("GetCharities", New Object() {GetCharitiesRequest}, Me.GetCharitiesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCharitiesOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when GetCharitiesCompleted has no handlers.
        If (Not (Me.GetCharitiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the charity-specific event arguments from the framework's completion data.
            RaiseEvent GetCharitiesCompleted(Me, New GetCharitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetContextualKeywords(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetContextualKeywordsRequest As GetContextualKeywordsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetContextualKeywordsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetContextualKeywordsResponseType
        ' Blocking call; the string must match the method name GetContextualKeywords for the
        ' attribute lookup to succeed.
        Dim results() As Object = Me.Invoke("GetContextualKeywords", New Object() {GetContextualKeywordsRequest})
        ' The lone result element is the contextual-keywords response.
        Return CType(results(0),GetContextualKeywordsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetContextualKeywordsAsync(ByVal GetContextualKeywordsRequest As GetContextualKeywordsRequestType)
        ' Starts the async call without correlation state.
        Me.GetContextualKeywordsAsync(GetContextualKeywordsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetContextualKeywordsAsync(ByVal GetContextualKeywordsRequest As GetContextualKeywordsRequestType, ByVal userState As Object)
        ' Reuses the cached callback once it has been set.
        If (Me.GetContextualKeywordsOperationCompleted Is Nothing) Then
            Me.GetContextualKeywordsOperationCompleted = AddressOf Me.OnGetContextualKeywordsOperationCompleted
        End If
        ' Hands the request to InvokeAsync; the result is delivered through
        ' OnGetContextualKeywordsOperationCompleted.
        Me.InvokeAsync("GetContextualKeywords", New Object() {GetContextualKeywordsRequest}, Me.GetContextualKeywordsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetContextualKeywordsOperationCompleted(ByVal arg As Object)
        ' Skips raising when no one is subscribed.
        If (Not (Me.GetContextualKeywordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised with the proxy as sender and the typed arguments built from the
            ' completion.
            RaiseEvent GetContextualKeywordsCompleted(Me, New GetContextualKeywordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetCrossPromotions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetCrossPromotionsRequest As GetCrossPromotionsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetCrossPromotionsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetCrossPromotionsResponseType
        ' Sends the cross-promotions request and blocks; header, namespace and literal-bare
        ' binding come from this method's attributes, found by name.
        Dim results() As Object = Me.Invoke("GetCrossPromotions", New Object() {GetCrossPromotionsRequest})
        ' Casts the single reply element to GetCrossPromotionsResponseType, throwing if it has
        ' another type.
        Return CType(results(0),GetCrossPromotionsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCrossPromotionsAsync(ByVal GetCrossPromotionsRequest As GetCrossPromotionsRequestType)
        ' Forwards to the two-argument GetCrossPromotionsAsync with Nothing as the user state, so
        ' handlers cannot tell concurrent calls apart.
        Me.GetCrossPromotionsAsync(GetCrossPromotionsRequest, Nothing)
    End Sub
    
End Class
