' Wraps twelve remote SOAP operations as methods of a client proxy, each in a blocking form and an
' event-based asynchronous form. Each blocking method passes its single request object to the base
' class Invoke, which serializes it as the document/literal SOAP body, sends the
' RequesterCredentials header along with it, waits for the reply and returns the deserialized
' response element. Each pair of async overloads ends in one method that lazily creates a
' completion delegate, starts InvokeAsync with it, and later has a private handler raise the
' matching Completed event. The per-operation delegate fields and event backing fields are the
' state these methods share across calls.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class eBayAPIInterfaceService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' RequesterCredentials is serialized as a SOAP header on the request; because the direction is
    ''' InOut, a header of that name in the response is read back into the same proxy member, so its
    ''' contents can change after a call. The empty first argument leaves the SOAPAction blank. Bare
    ''' style makes the request object itself the body element instead of wrapping it in an element
    ''' named after the method. The return attribute tells the deserializer to expect an element
    ''' named RelistItemResponse in that namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function RelistItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal RelistItemRequest As RelistItemRequestType) As <System.Xml.Serialization.XmlElementAttribute("RelistItemResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> RelistItemResponseType
        ' Invoke finds this method's SOAP metadata by the name given here, so the string must
        ' match the method name exactly. The call blocks until the reply arrives and throws on a
        ' SOAP fault or a transport error, so a failed call returns nothing to the caller.
        Dim results() As Object = Me.Invoke("RelistItem", New Object() {RelistItemRequest})
        ' The response body is deserialized into the object array, and the single return value is
        ' at index 0; it is cast back to the declared response type.
        Return CType(results(0),RelistItemResponseType)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state, so the completion arguments carry no token that tells this
    ''' call apart from other RelistItem calls still running.
    ''' </summary>
    Public Overloads Sub RelistItemAsync(ByVal RelistItemRequest As RelistItemRequestType)
        Me.RelistItemAsync(RelistItemRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once; the response arrives later through the RelistItemCompleted event, and
    ''' userState is handed back unchanged in the event arguments so the caller can match each reply
    ''' to its request.
    ''' </summary>
    Public Overloads Sub RelistItemAsync(ByVal RelistItemRequest As RelistItemRequestType, ByVal userState As Object)
        ' The callback delegate is created on the first async call and stored, so later calls
        ' reuse the same instance instead of allocating a new delegate each time.
        If (Me.RelistItemOperationCompleted Is Nothing) Then
            Me.RelistItemOperationCompleted = AddressOf Me.OnRelistItemOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context and posts the completion
        ' callback back to it, so in a forms app the handler below runs on the thread that started
        ' the call.
        Me.InvokeAsync("RelistItem", New Object() {RelistItemRequest}, Me.RelistItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the general InvokeCompletedEventArgs that the framework passes in as an Object into
    ''' the RelistItem-specific event arguments.
    ''' </summary>
    Private Sub OnRelistItemOperationCompleted(ByVal arg As Object)
        ' RelistItemCompletedEvent is the hidden backing field of the RelistItemCompleted event.
        ' It is Nothing when no handler is attached, and then the outcome, including any error, is
        ' dropped without notice.
        If (Not (Me.RelistItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through as they are. When a call
            ' fails, Error is set and Results holds no usable response, so subscribers should
            ' check Error and Cancelled before reading the result.
            RaiseEvent RelistItemCompleted(Me, New RelistItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This declares the same document/literal, bare-parameter SOAP binding and InOut credentials
    ''' header as the other operations, only in a different order. The response is expected as a
    ''' RemoveFromWatchListResponse element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function RemoveFromWatchList(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal RemoveFromWatchListRequest As RemoveFromWatchListRequestType) As <System.Xml.Serialization.XmlElementAttribute("RemoveFromWatchListResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> RemoveFromWatchListResponseType
        ' The operation name string is the key Invoke uses to look up this method's serialization
        ' metadata, so renaming the method without updating the string breaks the call.
        Dim results() As Object = Me.Invoke("RemoveFromWatchList", New Object() {RemoveFromWatchListRequest})
        ' The cast fails only if the deserializer produced some other type, which the return
        ' attribute above rules out for a well-formed reply.
        Return CType(results(0),RemoveFromWatchListResponseType)
    End Function
    
    ''' <summary>
    ''' Delegates to the two-argument overload with no user state.
    ''' </summary>
    Public Overloads Sub RemoveFromWatchListAsync(ByVal RemoveFromWatchListRequest As RemoveFromWatchListRequestType)
        Me.RemoveFromWatchListAsync(RemoveFromWatchListRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field is filled on first use and shared by every later RemoveFromWatchList
    ''' async call on this proxy instance.
    ''' </summary>
    Public Overloads Sub RemoveFromWatchListAsync(ByVal RemoveFromWatchListRequest As RemoveFromWatchListRequestType, ByVal userState As Object)
        If (Me.RemoveFromWatchListOperationCompleted Is Nothing) Then
            Me.RemoveFromWatchListOperationCompleted = AddressOf Me.OnRemoveFromWatchListOperationCompleted
        End If
        ' The request travels in a one-element array, in the same order as the parameters of the
        ' synchronous method that the framework reads its metadata from.
        Me.InvokeAsync("RemoveFromWatchList", New Object() {RemoveFromWatchListRequest}, Me.RemoveFromWatchListOperationCompleted, userState)
    End Sub
    
    Private Sub OnRemoveFromWatchListOperationCompleted(ByVal arg As Object)
        ' The handler does nothing unless something has subscribed to
        ' RemoveFromWatchListCompleted, so an unhandled async call never throws on completion.
        If (Not (Me.RemoveFromWatchListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion arguments are re-wrapped in a type specific to this operation so
            ' subscribers get a result typed for RemoveFromWatchList.
            RaiseEvent RemoveFromWatchListCompleted(Me, New RemoveFromWatchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same bare, literal binding as the other operations; the reply must arrive as a
    ''' RespondToBestOfferResponse element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function RespondToBestOffer(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal RespondToBestOfferRequest As RespondToBestOfferRequestType) As <System.Xml.Serialization.XmlElementAttribute("RespondToBestOfferResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> RespondToBestOfferResponseType
        ' Blocks the calling thread for the whole network round trip; use RespondToBestOfferAsync
        ' where the thread must stay responsive.
        Dim results() As Object = Me.Invoke("RespondToBestOffer", New Object() {RespondToBestOfferRequest})
        Return CType(results(0),RespondToBestOfferResponseType)
    End Function
    
    ''' <summary>
    ''' Leaves the user state as Nothing for callers that do not need to correlate completions.
    ''' </summary>
    Public Overloads Sub RespondToBestOfferAsync(ByVal RespondToBestOfferRequest As RespondToBestOfferRequestType)
        Me.RespondToBestOfferAsync(RespondToBestOfferRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts RespondToBestOffer in the background and reports through RespondToBestOfferCompleted.
    ''' </summary>
    Public Overloads Sub RespondToBestOfferAsync(ByVal RespondToBestOfferRequest As RespondToBestOfferRequestType, ByVal userState As Object)
        If (Me.RespondToBestOfferOperationCompleted Is Nothing) Then
            Me.RespondToBestOfferOperationCompleted = AddressOf Me.OnRespondToBestOfferOperationCompleted
        End If
        ' The stored callback is handed to InvokeAsync along with userState, which the framework
        ' returns inside InvokeCompletedEventArgs.
        Me.InvokeAsync("RespondToBestOffer", New Object() {RespondToBestOfferRequest}, Me.RespondToBestOfferOperationCompleted, userState)
    End Sub
    
    Private Sub OnRespondToBestOfferOperationCompleted(ByVal arg As Object)
        ' The null test reads the event's backing field directly, because Visual Basic raises
        ' events through RaiseEvent and has no other way to test for subscribers.
        If (Not (Me.RespondToBestOfferCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RespondToBestOfferCompleted(Me, New RespondToBestOfferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request element is RespondToFeedbackRequest and the reply RespondToFeedbackResponse,
    ''' both in the base-components namespace; RequesterCredentials goes out and comes back as a
    ''' header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function RespondToFeedback(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal RespondToFeedbackRequest As RespondToFeedbackRequestType) As <System.Xml.Serialization.XmlElementAttribute("RespondToFeedbackResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> RespondToFeedbackResponseType
        ' Any SOAP fault from the service surfaces here as an exception rather than as a returned
        ' object.
        Dim results() As Object = Me.Invoke("RespondToFeedback", New Object() {RespondToFeedbackRequest})
        Return CType(results(0),RespondToFeedbackResponseType)
    End Function
    
    ''' <summary>
    ''' Single-argument form that supplies no user state.
    ''' </summary>
    Public Overloads Sub RespondToFeedbackAsync(ByVal RespondToFeedbackRequest As RespondToFeedbackRequestType)
        Me.RespondToFeedbackAsync(RespondToFeedbackRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy set-up of the delegate as the other operations; the field keeps its value for the
    ''' lifetime of this proxy instance.
    ''' </summary>
    Public Overloads Sub RespondToFeedbackAsync(ByVal RespondToFeedbackRequest As RespondToFeedbackRequestType, ByVal userState As Object)
        If (Me.RespondToFeedbackOperationCompleted Is Nothing) Then
            Me.RespondToFeedbackOperationCompleted = AddressOf Me.OnRespondToFeedbackOperationCompleted
        End If
        Me.InvokeAsync("RespondToFeedback", New Object() {RespondToFeedbackRequest}, Me.RespondToFeedbackOperationCompleted, userState)
    End Sub
    
    Private Sub OnRespondToFeedbackOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the InvokeCompletedEventArgs is never cast and the result is
        ' discarded.
        If (Not (Me.RespondToFeedbackCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RespondToFeedbackCompleted(Me, New RespondToFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The declared return element name RespondToWantItNowPostResponse has to match what the
    ''' service sends, or deserialization fails.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function RespondToWantItNowPost(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal RespondToWantItNowPostRequest As RespondToWantItNowPostRequestType) As <System.Xml.Serialization.XmlElementAttribute("RespondToWantItNowPostResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> RespondToWantItNowPostResponseType
        ' Sends RespondToWantItNowPostRequest as the whole SOAP body and waits for the matching
        ' response.
        Dim results() As Object = Me.Invoke("RespondToWantItNowPost", New Object() {RespondToWantItNowPostRequest})
        Return CType(results(0),RespondToWantItNowPostResponseType)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub RespondToWantItNowPostAsync(ByVal RespondToWantItNowPostRequest As RespondToWantItNowPostRequestType)
        Me.RespondToWantItNowPostAsync(RespondToWantItNowPostRequest, Nothing)
    End Sub
    
    Public Overloads Sub RespondToWantItNowPostAsync(ByVal RespondToWantItNowPostRequest As RespondToWantItNowPostRequestType, ByVal userState As Object)
        ' The check makes the delegate creation happen once; assigning it again on every call
        ' would work too, but would allocate each time.
        If (Me.RespondToWantItNowPostOperationCompleted Is Nothing) Then
            Me.RespondToWantItNowPostOperationCompleted = AddressOf Me.OnRespondToWantItNowPostOperationCompleted
        End If
        Me.InvokeAsync("RespondToWantItNowPost", New Object() {RespondToWantItNowPostRequest}, Me.RespondToWantItNowPostOperationCompleted, userState)
    End Sub
    
    Private Sub OnRespondToWantItNowPostOperationCompleted(ByVal arg As Object)
        ' Only runs the conversion and RaiseEvent when a handler is attached to
        ' RespondToWantItNowPostCompleted.
        If (Not (Me.RespondToWantItNowPostCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RespondToWantItNowPostCompleted(Me, New RespondToWantItNowPostCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute order differs from some neighbouring operations, but the binding is the same:
    ''' blank action, literal use, bare parameters and the InOut credentials header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ReviseCheckoutStatus(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal ReviseCheckoutStatusRequest As ReviseCheckoutStatusRequestType) As <System.Xml.Serialization.XmlElementAttribute("ReviseCheckoutStatusResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> ReviseCheckoutStatusResponseType
        ' The ReviseCheckoutStatus request is serialized as is; any fields left unset are handled
        ' by the request type's own serialization rules.
        Dim results() As Object = Me.Invoke("ReviseCheckoutStatus", New Object() {ReviseCheckoutStatusRequest})
        Return CType(results(0),ReviseCheckoutStatusResponseType)
    End Function
    
    ''' <summary>
    ''' Overload that supplies no correlation token.
    ''' </summary>
    Public Overloads Sub ReviseCheckoutStatusAsync(ByVal ReviseCheckoutStatusRequest As ReviseCheckoutStatusRequestType)
        Me.ReviseCheckoutStatusAsync(ReviseCheckoutStatusRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking ReviseCheckoutStatus; results come back through ReviseCheckoutStatusCompleted
    ''' on the captured context.
    ''' </summary>
    Public Overloads Sub ReviseCheckoutStatusAsync(ByVal ReviseCheckoutStatusRequest As ReviseCheckoutStatusRequestType, ByVal userState As Object)
        If (Me.ReviseCheckoutStatusOperationCompleted Is Nothing) Then
            Me.ReviseCheckoutStatusOperationCompleted = AddressOf Me.OnReviseCheckoutStatusOperationCompleted
        End If
        Me.InvokeAsync("ReviseCheckoutStatus", New Object() {ReviseCheckoutStatusRequest}, Me.ReviseCheckoutStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnReviseCheckoutStatusOperationCompleted(ByVal arg As Object)
        ' ReviseCheckoutStatusCompletedEvent is Nothing until a handler is added with AddHandler
        ' or a WithEvents/Handles binding.
        If (Not (Me.ReviseCheckoutStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReviseCheckoutStatusCompleted(Me, New ReviseCheckoutStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ReviseItem uses the same header and binding settings; the response element is
    ''' ReviseItemResponse.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function ReviseItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal ReviseItemRequest As ReviseItemRequestType) As <System.Xml.Serialization.XmlElementAttribute("ReviseItemResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> ReviseItemResponseType
        ' The first element of the results array holds the deserialized ReviseItemResponse.
        Dim results() As Object = Me.Invoke("ReviseItem", New Object() {ReviseItemRequest})
        Return CType(results(0),ReviseItemResponseType)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with an empty user state.
    ''' </summary>
    Public Overloads Sub ReviseItemAsync(ByVal ReviseItemRequest As ReviseItemRequestType)
        Me.ReviseItemAsync(ReviseItemRequest, Nothing)
    End Sub
    
    Public Overloads Sub ReviseItemAsync(ByVal ReviseItemRequest As ReviseItemRequestType, ByVal userState As Object)
        ' The field is assigned once, so every ReviseItem async call after the first skips this
        ' branch.
        If (Me.ReviseItemOperationCompleted Is Nothing) Then
            Me.ReviseItemOperationCompleted = AddressOf Me.OnReviseItemOperationCompleted
        End If
        ' The call is queued and control returns right away; completion is posted back to the
        ' synchronization context captured here.
        Me.InvokeAsync("ReviseItem", New Object() {ReviseItemRequest}, Me.ReviseItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnReviseItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReviseItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the four parts of the framework's completion data in
            ' ReviseItemCompletedEventArgs and raises ReviseItemCompleted with this proxy as the
            ' sender.
            RaiseEvent ReviseItemCompleted(Me, New ReviseItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Expects a ReviseLiveAuctionItemResponse element in reply; the request is sent bare as
    ''' ReviseLiveAuctionItemRequest.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ReviseLiveAuctionItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal ReviseLiveAuctionItemRequest As ReviseLiveAuctionItemRequestType) As <System.Xml.Serialization.XmlElementAttribute("ReviseLiveAuctionItemResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> ReviseLiveAuctionItemResponseType
        ' A network failure or a SOAP fault throws from this line, so nothing is returned for a
        ' failed revision.
        Dim results() As Object = Me.Invoke("ReviseLiveAuctionItem", New Object() {ReviseLiveAuctionItemRequest})
        Return CType(results(0),ReviseLiveAuctionItemResponseType)
    End Function
    
    ''' <summary>
    ''' Calls the two-argument overload with Nothing.
    ''' </summary>
    Public Overloads Sub ReviseLiveAuctionItemAsync(ByVal ReviseLiveAuctionItemRequest As ReviseLiveAuctionItemRequestType)
        Me.ReviseLiveAuctionItemAsync(ReviseLiveAuctionItemRequest, Nothing)
    End Sub
    
    Public Overloads Sub ReviseLiveAuctionItemAsync(ByVal ReviseLiveAuctionItemRequest As ReviseLiveAuctionItemRequestType, ByVal userState As Object)
        ' Lazily binds OnReviseLiveAuctionItemOperationCompleted as the callback for every
        ' ReviseLiveAuctionItem async call.
        If (Me.ReviseLiveAuctionItemOperationCompleted Is Nothing) Then
            Me.ReviseLiveAuctionItemOperationCompleted = AddressOf Me.OnReviseLiveAuctionItemOperationCompleted
        End If
        Me.InvokeAsync("ReviseLiveAuctionItem", New Object() {ReviseLiveAuctionItemRequest}, Me.ReviseLiveAuctionItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnReviseLiveAuctionItemOperationCompleted(ByVal arg As Object)
        ' When no one listens, the completion is ignored, including errors from the service.
        If (Not (Me.ReviseLiveAuctionItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReviseLiveAuctionItemCompleted(Me, New ReviseLiveAuctionItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The ReviseMyMessages binding matches the others; changing these attributes changes the
    ''' request XML and can make the service reject it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function ReviseMyMessages(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal ReviseMyMessagesRequest As ReviseMyMessagesRequestType) As <System.Xml.Serialization.XmlElementAttribute("ReviseMyMessagesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> ReviseMyMessagesResponseType
        ' Invoke uses the string ReviseMyMessages to find this method's metadata, not to name the
        ' XML element, because bare style takes the element name from the parameter.
        Dim results() As Object = Me.Invoke("ReviseMyMessages", New Object() {ReviseMyMessagesRequest})
        Return CType(results(0),ReviseMyMessagesResponseType)
    End Function
    
    ''' <summary>
    ''' Supplies no user state.
    ''' </summary>
    Public Overloads Sub ReviseMyMessagesAsync(ByVal ReviseMyMessagesRequest As ReviseMyMessagesRequestType)
        Me.ReviseMyMessagesAsync(ReviseMyMessagesRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts ReviseMyMessages without blocking; userState comes back unchanged in
    ''' ReviseMyMessagesCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub ReviseMyMessagesAsync(ByVal ReviseMyMessagesRequest As ReviseMyMessagesRequestType, ByVal userState As Object)
        If (Me.ReviseMyMessagesOperationCompleted Is Nothing) Then
            Me.ReviseMyMessagesOperationCompleted = AddressOf Me.OnReviseMyMessagesOperationCompleted
        End If
        Me.InvokeAsync("ReviseMyMessages", New Object() {ReviseMyMessagesRequest}, Me.ReviseMyMessagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnReviseMyMessagesOperationCompleted(ByVal arg As Object)
        ' Skips the cast and the event when ReviseMyMessagesCompleted has no subscribers.
        If (Not (Me.ReviseMyMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReviseMyMessagesCompleted(Me, New ReviseMyMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reply must be a ReviseMyMessagesFoldersResponse element in the base-components
    ''' namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function ReviseMyMessagesFolders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal ReviseMyMessagesFoldersRequest As ReviseMyMessagesFoldersRequestType) As <System.Xml.Serialization.XmlElementAttribute("ReviseMyMessagesFoldersResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> ReviseMyMessagesFoldersResponseType
        ' Blocks until ReviseMyMessagesFolders completes or fails.
        Dim results() As Object = Me.Invoke("ReviseMyMessagesFolders", New Object() {ReviseMyMessagesFoldersRequest})
        Return CType(results(0),ReviseMyMessagesFoldersResponseType)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub ReviseMyMessagesFoldersAsync(ByVal ReviseMyMessagesFoldersRequest As ReviseMyMessagesFoldersRequestType)
        Me.ReviseMyMessagesFoldersAsync(ReviseMyMessagesFoldersRequest, Nothing)
    End Sub
    
    Public Overloads Sub ReviseMyMessagesFoldersAsync(ByVal ReviseMyMessagesFoldersRequest As ReviseMyMessagesFoldersRequestType, ByVal userState As Object)
        ' The delegate for ReviseMyMessagesFolders is created once and then reused.
        If (Me.ReviseMyMessagesFoldersOperationCompleted Is Nothing) Then
            Me.ReviseMyMessagesFoldersOperationCompleted = AddressOf Me.OnReviseMyMessagesFoldersOperationCompleted
        End If
        Me.InvokeAsync("ReviseMyMessagesFolders", New Object() {ReviseMyMessagesFoldersRequest}, Me.ReviseMyMessagesFoldersOperationCompleted, userState)
    End Sub
    
    Private Sub OnReviseMyMessagesFoldersOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReviseMyMessagesFoldersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled tell subscribers whether the folder change reached the service;
            ' Results is meaningful only when both show success.
            RaiseEvent ReviseMyMessagesFoldersCompleted(Me, New ReviseMyMessagesFoldersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SellerReverseDispute follows the same pattern: a bare literal body, a blank action and the
    ''' credentials header in both directions.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function SellerReverseDispute(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal SellerReverseDisputeRequest As SellerReverseDisputeRequestType) As <System.Xml.Serialization.XmlElementAttribute("SellerReverseDisputeResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> SellerReverseDisputeResponseType
        ' The SellerReverseDispute request object becomes the whole SOAP body.
        Dim results() As Object = Me.Invoke("SellerReverseDispute", New Object() {SellerReverseDisputeRequest})
        Return CType(results(0),SellerReverseDisputeResponseType)
    End Function
    
    ''' <summary>
    ''' Forwards with no user state.
    ''' </summary>
    Public Overloads Sub SellerReverseDisputeAsync(ByVal SellerReverseDisputeRequest As SellerReverseDisputeRequestType)
        Me.SellerReverseDisputeAsync(SellerReverseDisputeRequest, Nothing)
    End Sub
    
    Public Overloads Sub SellerReverseDisputeAsync(ByVal SellerReverseDisputeRequest As SellerReverseDisputeRequestType, ByVal userState As Object)
        ' The completion delegate is set up lazily for SellerReverseDispute.
        If (Me.SellerReverseDisputeOperationCompleted Is Nothing) Then
            Me.SellerReverseDisputeOperationCompleted = AddressOf Me.OnSellerReverseDisputeOperationCompleted
        End If
        Me.InvokeAsync("SellerReverseDispute", New Object() {SellerReverseDisputeRequest}, Me.SellerReverseDisputeOperationCompleted, userState)
    End Sub
    
    Private Sub OnSellerReverseDisputeOperationCompleted(ByVal arg As Object)
        ' Does nothing unless SellerReverseDisputeCompleted has a handler.
        If (Not (Me.SellerReverseDisputeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SellerReverseDisputeCompleted(Me, New SellerReverseDisputeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SendInvoice's reply is expected as a SendInvoiceResponse element; the credentials header is
    ''' sent and read back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SendInvoice(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal SendInvoiceRequest As SendInvoiceRequestType) As <System.Xml.Serialization.XmlElementAttribute("SendInvoiceResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> SendInvoiceResponseType
        ' Sends the invoice request synchronously; faults are thrown as exceptions.
        Dim results() As Object = Me.Invoke("SendInvoice", New Object() {SendInvoiceRequest})
        ' Returns the single deserialized response element as SendInvoiceResponseType.
        Return CType(results(0),SendInvoiceResponseType)
    End Function
    
    ''' <summary>
    ''' Calls the full overload with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub SendInvoiceAsync(ByVal SendInvoiceRequest As SendInvoiceRequestType)
        Me.SendInvoiceAsync(SendInvoiceRequest, Nothing)
    End Sub
    
    Public Overloads Sub SendInvoiceAsync(ByVal SendInvoiceRequest As SendInvoiceRequestType, ByVal userState As Object)
        ' The delegate for SendInvoice is created once per proxy instance and then reused.
        If (Me.SendInvoiceOperationCompleted Is Nothing) Then
            Me.SendInvoiceOperationCompleted = AddressOf Me.OnSendInvoiceOperationCompleted
        End If
        ' Queues the SendInvoice call; its outcome is reported later through SendInvoiceCompleted.
        Me.InvokeAsync("SendInvoice", New Object() {SendInvoiceRequest}, Me.SendInvoiceOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendInvoiceOperationCompleted(ByVal arg As Object)
        ' Drops the completion if no handler is attached to SendInvoiceCompleted.
        If (Not (Me.SendInvoiceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds SendInvoiceCompletedEventArgs from the framework's completion data and raises
            ' the event with this proxy as the sender.
            RaiseEvent SendInvoiceCompleted(Me, New SendInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
