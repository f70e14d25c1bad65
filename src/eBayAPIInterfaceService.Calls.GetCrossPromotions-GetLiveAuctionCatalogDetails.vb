' Each remote operation gets up to three ways in: a blocking function, a one-argument Async
' overload and a two-argument Async overload. The blocking function sends the request object
' through the inherited Invoke and casts the first returned element to the matching response type.
' The one-argument overload forwards with a Nothing user state, and the two-argument overload
' starts InvokeAsync with a completion delegate that is created on first use. When an asynchronous
' call finishes, the base class runs the matching private handler, which repackages the
' InvokeCompletedEventArgs and raises the operation's Completed event. Every function shown
' declares the RequesterCredentials member as an in-and-out SOAP header, so a value set before a
' call is sent with it and may be overwritten from the reply.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class eBayAPIInterfaceService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub GetCrossPromotionsAsync(ByVal GetCrossPromotionsRequest As GetCrossPromotionsRequestType, ByVal userState As Object)
        ' The completion delegate is built only on the first asynchronous GetCrossPromotions call
        ' and kept in its field, so later calls hand InvokeAsync the same delegate instead of
        ' creating a new one each time.
        If (Me.GetCrossPromotionsOperationCompleted Is Nothing) Then
            Me.GetCrossPromotionsOperationCompleted = AddressOf Me.OnGetCrossPromotionsOperationCompleted
        End If
        ' InvokeAsync returns at once while the request is serialized and sent in the background.
        ' userState travels with the call, so it can be read back in the completion arguments or
        ' passed to CancelAsync to cancel just this call.
        Me.InvokeAsync("GetCrossPromotions", New Object() {GetCrossPromotionsRequest}, Me.GetCrossPromotionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The argument is typed Object because the callback is a SendOrPostCallback. The base class
    ''' posts it through the synchronization context captured when InvokeAsync ran, so in a UI
    ''' application the handler runs on the thread that started the call.
    ''' </summary>
    Private Sub OnGetCrossPromotionsOperationCompleted(ByVal arg As Object)
        ' GetCrossPromotionsCompletedEvent is the hidden field Visual Basic creates behind the
        ' GetCrossPromotionsCompleted event. It is Nothing while no handler is attached, and in
        ' that case the outcome of the call, including any error, is not passed on anywhere.
        If (Not (Me.GetCrossPromotionsCompletedEvent) Is Nothing) Then
            ' The cast relies on the base class completing InvokeAsync calls with an
            ' InvokeCompletedEventArgs; any other object here would raise an InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four parts are copied across. Results holds the reply's values when the call
            ' succeeded, Error holds the exception when it failed, Cancelled is set after
            ' CancelAsync, and UserState is the object given to the Async overload.
            RaiseEvent GetCrossPromotionsCompleted(Me, New GetCrossPromotionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetDescriptionTemplates(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetDescriptionTemplatesRequest As GetDescriptionTemplatesRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetDescriptionTemplatesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetDescriptionTemplatesResponseType
        ' Invoke blocks until the reply arrives. The string must equal this function's own name,
        ' because the base class finds the SOAP attributes by that name; renaming one without the
        ' other breaks the call. A SOAP fault is thrown from Invoke as a SoapException, so the
        ' cast below is never reached on failure.
        Dim results() As Object = Me.Invoke("GetDescriptionTemplates", New Object() {GetDescriptionTemplatesRequest})
        ' With the Bare parameter style the reply body carries one GetDescriptionTemplatesResponse
        ' element. The array therefore has one entry: results = {response}, and results(0) is cast
        ' and returned.
        Return CType(results(0),GetDescriptionTemplatesResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDescriptionTemplatesAsync(ByVal GetDescriptionTemplatesRequest As GetDescriptionTemplatesRequestType)
        ' Passing Nothing as userState means the caller cannot tell this call apart from others in
        ' the completion event or cancel it on its own with CancelAsync.
        Me.GetDescriptionTemplatesAsync(GetDescriptionTemplatesRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDescriptionTemplatesAsync(ByVal GetDescriptionTemplatesRequest As GetDescriptionTemplatesRequestType, ByVal userState As Object)
        If (Me.GetDescriptionTemplatesOperationCompleted Is Nothing) Then
            Me.GetDescriptionTemplatesOperationCompleted = AddressOf Me.OnGetDescriptionTemplatesOperationCompleted
        End If
        ' The array wraps the single request object because the function takes one parameter. Its
        ' order must match the parameters of GetDescriptionTemplates, whose attributes the base
        ' class reads to serialize it.
        Me.InvokeAsync("GetDescriptionTemplates", New Object() {GetDescriptionTemplatesRequest}, Me.GetDescriptionTemplatesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDescriptionTemplatesOperationCompleted(ByVal arg As Object)
        ' Testing the event field first skips building the event arguments when nobody is
        ' listening.
        If (Not (Me.GetDescriptionTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed over as it stands; picking the response out of it is
            ' left to GetDescriptionTemplatesCompletedEventArgs.
            RaiseEvent GetDescriptionTemplatesCompleted(Me, New GetDescriptionTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetDispute(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetDisputeRequest As GetDisputeRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetDisputeResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetDisputeResponseType
        ' The call uses the Url, Timeout and credentials set on this instance through
        ' SoapHttpClientProtocol. A timeout surfaces as a WebException rather than a SOAP fault.
        Dim results() As Object = Me.Invoke("GetDispute", New Object() {GetDisputeRequest})
        ' CType performs a reference conversion here: if the deserialized object were of another
        ' type it would throw InvalidCastException rather than return Nothing as TryCast would.
        Return CType(results(0),GetDisputeResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDisputeAsync(ByVal GetDisputeRequest As GetDisputeRequestType)
        ' Forwarding to the two-argument overload means both forms share one completion path and
        ' raise the same GetDisputeCompleted event.
        Me.GetDisputeAsync(GetDisputeRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDisputeAsync(ByVal GetDisputeRequest As GetDisputeRequestType, ByVal userState As Object)
        If (Me.GetDisputeOperationCompleted Is Nothing) Then
            Me.GetDisputeOperationCompleted = AddressOf Me.OnGetDisputeOperationCompleted
        End If
        ' Several GetDispute calls may be outstanding at once. Each completion raises
        ' GetDisputeCompleted separately, and the userState given here is what lets a handler
        ' match a result to its request.
        Me.InvokeAsync("GetDispute", New Object() {GetDisputeRequest}, Me.GetDisputeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDisputeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDisputeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender passed to handlers is this client instance, so a handler attached to
            ' several clients can tell them apart by sender.
            RaiseEvent GetDisputeCompleted(Me, New GetDisputeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetFeedback(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetFeedbackRequest As GetFeedbackRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetFeedbackResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetFeedbackResponseType
        ' The empty action string in the method's SoapDocumentMethod attribute sends an empty
        ' SOAPAction header. The operation is identified by the body element instead:
        ' GetFeedbackRequest in the urn:ebay:apis:eBLBaseComponents namespace, as set on the
        ' parameter's XmlElement attribute.
        Dim results() As Object = Me.Invoke("GetFeedback", New Object() {GetFeedbackRequest})
        ' The XmlElement attribute on the return type is what maps the GetFeedbackResponse element
        ' of the reply onto GetFeedbackResponseType.
        Return CType(results(0),GetFeedbackResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFeedbackAsync(ByVal GetFeedbackRequest As GetFeedbackRequestType)
        Me.GetFeedbackAsync(GetFeedbackRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFeedbackAsync(ByVal GetFeedbackRequest As GetFeedbackRequestType, ByVal userState As Object)
        ' Because this test runs on every call, the delegate is assigned once per client instance,
        ' not once per request.
        If (Me.GetFeedbackOperationCompleted Is Nothing) Then
            Me.GetFeedbackOperationCompleted = AddressOf Me.OnGetFeedbackOperationCompleted
        End If
        Me.InvokeAsync("GetFeedback", New Object() {GetFeedbackRequest}, Me.GetFeedbackOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFeedbackOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFeedbackCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers that read the response should check Error and Cancelled first; when either
            ' is set, the Results array passed here need not hold a response.
            RaiseEvent GetFeedbackCompleted(Me, New GetFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetFinanceOffers(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetFinanceOffersRequest As GetFinanceOffersRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetFinanceOffersResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetFinanceOffersResponseType
        ' The request object is passed through unchanged. How its fields are written into the body
        ' is decided by the XML serialization attributes of GetFinanceOffersRequestType.
        Dim results() As Object = Me.Invoke("GetFinanceOffers", New Object() {GetFinanceOffersRequest})
        Return CType(results(0),GetFinanceOffersResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFinanceOffersAsync(ByVal GetFinanceOffersRequest As GetFinanceOffersRequestType)
        ' The user state is Nothing, so GetFinanceOffersCompleted handlers see Nothing in
        ' UserState for calls started this way.
        Me.GetFinanceOffersAsync(GetFinanceOffersRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFinanceOffersAsync(ByVal GetFinanceOffersRequest As GetFinanceOffersRequestType, ByVal userState As Object)
        If (Me.GetFinanceOffersOperationCompleted Is Nothing) Then
            Me.GetFinanceOffersOperationCompleted = AddressOf Me.OnGetFinanceOffersOperationCompleted
        End If
        ' Calling this overload again before an earlier call completes starts a second,
        ' independent request rather than replacing the first.
        Me.InvokeAsync("GetFinanceOffers", New Object() {GetFinanceOffersRequest}, Me.GetFinanceOffersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFinanceOffersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFinanceOffersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new GetFinanceOffersCompletedEventArgs is built for each completion, so handlers
            ' of different calls never share one arguments object.
            RaiseEvent GetFinanceOffersCompleted(Me, New GetFinanceOffersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetHighBidders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetHighBiddersRequest As GetHighBiddersRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetHighBiddersResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetHighBiddersResponseType
        ' Because the header is declared InOut, the RequesterCredentials member may already hold
        ' the header from this reply when Invoke returns. Code that reuses the client for later
        ' calls sends whatever value is there then.
        Dim results() As Object = Me.Invoke("GetHighBidders", New Object() {GetHighBiddersRequest})
        Return CType(results(0),GetHighBiddersResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetHighBiddersAsync(ByVal GetHighBiddersRequest As GetHighBiddersRequestType)
        ' Calls started through this overload cannot be singled out for CancelAsync, because they
        ' carry no user state.
        Me.GetHighBiddersAsync(GetHighBiddersRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetHighBiddersAsync(ByVal GetHighBiddersRequest As GetHighBiddersRequestType, ByVal userState As Object)
        If (Me.GetHighBiddersOperationCompleted Is Nothing) Then
            Me.GetHighBiddersOperationCompleted = AddressOf Me.OnGetHighBiddersOperationCompleted
        End If
        ' The method name string must match both the synchronous GetHighBidders function and the
        ' name the base class uses to find its SOAP settings.
        Me.InvokeAsync("GetHighBidders", New Object() {GetHighBiddersRequest}, Me.GetHighBiddersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetHighBiddersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHighBiddersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This runs once per completed call, whether it succeeded, failed or was cancelled;
            ' the event arguments say which.
            RaiseEvent GetHighBiddersCompleted(Me, New GetHighBiddersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetItemRequest As GetItemRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetItemResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetItemResponseType
        ' Invoke blocks the calling thread for the whole round trip. Calling GetItem from a UI
        ' thread freezes that thread until the reply or a timeout arrives; GetItemAsync avoids
        ' this.
        Dim results() As Object = Me.Invoke("GetItem", New Object() {GetItemRequest})
        Return CType(results(0),GetItemResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetItemAsync(ByVal GetItemRequest As GetItemRequestType)
        ' This overload returns as soon as the request is queued; the result arrives only through
        ' GetItemCompleted.
        Me.GetItemAsync(GetItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetItemAsync(ByVal GetItemRequest As GetItemRequestType, ByVal userState As Object)
        If (Me.GetItemOperationCompleted Is Nothing) Then
            Me.GetItemOperationCompleted = AddressOf Me.OnGetItemOperationCompleted
        End If
        ' If the caller passes the same userState to two pending calls, only the UserState in each
        ' completion can link it back, so distinct objects are needed to keep them apart.
        Me.InvokeAsync("GetItem", New Object() {GetItemRequest}, Me.GetItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Exceptions thrown by a GetItemCompleted handler propagate out of this method into
            ' the base class's completion dispatch.
            RaiseEvent GetItemCompleted(Me, New GetItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetItemRecommendations(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetItemRecommendationsRequest As GetItemRecommendationsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetItemRecommendationsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetItemRecommendationsResponseType
        ' A SOAP fault returned by the service becomes a SoapException thrown here. Transport
        ' problems such as a refused connection or a timeout become a WebException.
        Dim results() As Object = Me.Invoke("GetItemRecommendations", New Object() {GetItemRecommendationsRequest})
        Return CType(results(0),GetItemRecommendationsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetItemRecommendationsAsync(ByVal GetItemRecommendationsRequest As GetItemRecommendationsRequestType)
        ' Equivalent to calling the two-argument overload with Nothing as the user state.
        Me.GetItemRecommendationsAsync(GetItemRecommendationsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetItemRecommendationsAsync(ByVal GetItemRecommendationsRequest As GetItemRecommendationsRequestType, ByVal userState As Object)
        If (Me.GetItemRecommendationsOperationCompleted Is Nothing) Then
            Me.GetItemRecommendationsOperationCompleted = AddressOf Me.OnGetItemRecommendationsOperationCompleted
        End If
        ' The RequesterCredentials header is taken from the member at the time the asynchronous
        ' request is sent, just as for the synchronous GetItemRecommendations.
        Me.InvokeAsync("GetItemRecommendations", New Object() {GetItemRecommendationsRequest}, Me.GetItemRecommendationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetItemRecommendationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetItemRecommendationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true only for calls stopped through CancelAsync with their user state;
            ' a failed call reports through Error instead.
            RaiseEvent GetItemRecommendationsCompleted(Me, New GetItemRecommendationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetItemShipping(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetItemShippingRequest As GetItemShippingRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetItemShippingResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetItemShippingResponseType
        ' The single parameter is wrapped in an object array because Invoke takes the parameters
        ' of any operation in one untyped array, in declaration order.
        Dim results() As Object = Me.Invoke("GetItemShipping", New Object() {GetItemShippingRequest})
        ' Only element 0 is read. The function declares no ByRef parameters, so no further out
        ' values come back in results.
        Return CType(results(0),GetItemShippingResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetItemShippingAsync(ByVal GetItemShippingRequest As GetItemShippingRequestType)
        Me.GetItemShippingAsync(GetItemShippingRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetItemShippingAsync(ByVal GetItemShippingRequest As GetItemShippingRequestType, ByVal userState As Object)
        ' The first call's delegate is reused from then on. Reassigning
        ' GetItemShippingOperationCompleted elsewhere would change which method receives later
        ' completions.
        If (Me.GetItemShippingOperationCompleted Is Nothing) Then
            Me.GetItemShippingOperationCompleted = AddressOf Me.OnGetItemShippingOperationCompleted
        End If
        Me.InvokeAsync("GetItemShipping", New Object() {GetItemShippingRequest}, Me.GetItemShippingOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetItemShippingOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetItemShippingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments carry the results by reference, so handlers see exactly what the
            ' base class deserialized.
            RaiseEvent GetItemShippingCompleted(Me, New GetItemShippingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetItemTransactions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetItemTransactionsRequest As GetItemTransactionsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetItemTransactionsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetItemTransactionsResponseType
        ' The same header, namespace and Bare settings as the other operations apply; only the
        ' element names GetItemTransactionsRequest and GetItemTransactionsResponse distinguish
        ' this operation on the wire.
        Dim results() As Object = Me.Invoke("GetItemTransactions", New Object() {GetItemTransactionsRequest})
        Return CType(results(0),GetItemTransactionsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetItemTransactionsAsync(ByVal GetItemTransactionsRequest As GetItemTransactionsRequestType)
        Me.GetItemTransactionsAsync(GetItemTransactionsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetItemTransactionsAsync(ByVal GetItemTransactionsRequest As GetItemTransactionsRequestType, ByVal userState As Object)
        If (Me.GetItemTransactionsOperationCompleted Is Nothing) Then
            Me.GetItemTransactionsOperationCompleted = AddressOf Me.OnGetItemTransactionsOperationCompleted
        End If
        ' Cancellation is cooperative: after CancelAsync, GetItemTransactionsCompleted is still
        ' raised, with Cancelled set.
        Me.InvokeAsync("GetItemTransactions", New Object() {GetItemTransactionsRequest}, Me.GetItemTransactionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetItemTransactionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetItemTransactionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is passed through untouched, so any object the caller supplied, including
            ' Nothing, arrives here as given.
            RaiseEvent GetItemTransactionsCompleted(Me, New GetItemTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetItemsAwaitingFeedback(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetItemsAwaitingFeedbackRequest As GetItemsAwaitingFeedbackRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetItemsAwaitingFeedbackResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetItemsAwaitingFeedbackResponseType
        ' The request element is written as GetItemsAwaitingFeedbackRequest in the
        ' urn:ebay:apis:eBLBaseComponents namespace, as set by the XmlElement attribute on the
        ' parameter.
        Dim results() As Object = Me.Invoke("GetItemsAwaitingFeedback", New Object() {GetItemsAwaitingFeedbackRequest})
        Return CType(results(0),GetItemsAwaitingFeedbackResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetItemsAwaitingFeedbackAsync(ByVal GetItemsAwaitingFeedbackRequest As GetItemsAwaitingFeedbackRequestType)
        Me.GetItemsAwaitingFeedbackAsync(GetItemsAwaitingFeedbackRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetItemsAwaitingFeedbackAsync(ByVal GetItemsAwaitingFeedbackRequest As GetItemsAwaitingFeedbackRequestType, ByVal userState As Object)
        If (Me.GetItemsAwaitingFeedbackOperationCompleted Is Nothing) Then
            Me.GetItemsAwaitingFeedbackOperationCompleted = AddressOf Me.OnGetItemsAwaitingFeedbackOperationCompleted
        End If
        ' The request object is captured in the parameter array now. Changing it after this call
        ' returns races with its serialization on the background request.
        Me.InvokeAsync("GetItemsAwaitingFeedback", New Object() {GetItemsAwaitingFeedbackRequest}, Me.GetItemsAwaitingFeedbackOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetItemsAwaitingFeedbackOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetItemsAwaitingFeedbackCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Nothing is raised when no handler is attached, so a result nobody listens for is
            ' dropped after the call completes.
            RaiseEvent GetItemsAwaitingFeedbackCompleted(Me, New GetItemsAwaitingFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetLiveAuctionBidders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetLiveAuctionBiddersRequest As GetLiveAuctionBiddersRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetLiveAuctionBiddersResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetLiveAuctionBiddersResponseType
        ' Invoke returns the reply's values in an Object array; for this operation it holds one
        ' GetLiveAuctionBiddersResponse, which the next line casts.
        Dim results() As Object = Me.Invoke("GetLiveAuctionBidders", New Object() {GetLiveAuctionBiddersRequest})
        Return CType(results(0),GetLiveAuctionBiddersResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLiveAuctionBiddersAsync(ByVal GetLiveAuctionBiddersRequest As GetLiveAuctionBiddersRequestType)
        Me.GetLiveAuctionBiddersAsync(GetLiveAuctionBiddersRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLiveAuctionBiddersAsync(ByVal GetLiveAuctionBiddersRequest As GetLiveAuctionBiddersRequestType, ByVal userState As Object)
        If (Me.GetLiveAuctionBiddersOperationCompleted Is Nothing) Then
            Me.GetLiveAuctionBiddersOperationCompleted = AddressOf Me.OnGetLiveAuctionBiddersOperationCompleted
        End If
        ' The completion is routed to OnGetLiveAuctionBiddersOperationCompleted through the cached
        ' delegate, which in turn raises GetLiveAuctionBiddersCompleted.
        Me.InvokeAsync("GetLiveAuctionBidders", New Object() {GetLiveAuctionBiddersRequest}, Me.GetLiveAuctionBiddersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLiveAuctionBiddersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLiveAuctionBiddersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four fields are read from the completion object in the same order the event
            ' arguments' constructor takes them: results, error, cancelled flag, user state.
            RaiseEvent GetLiveAuctionBiddersCompleted(Me, New GetLiveAuctionBiddersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetLiveAuctionCatalogDetails(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetLiveAuctionCatalogDetailsRequest As GetLiveAuctionCatalogDetailsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetLiveAuctionCatalogDetailsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetLiveAuctionCatalogDetailsResponseType
        ' The call blocks until the service replies. The RequesterCredentials header goes out with
        ' it and may be refreshed from the reply, as the InOut direction on this function allows.
        Dim results() As Object = Me.Invoke("GetLiveAuctionCatalogDetails", New Object() {GetLiveAuctionCatalogDetailsRequest})
        ' For a request that succeeds, results holds exactly one element, and results(0) is the
        ' GetLiveAuctionCatalogDetailsResponseType returned to the caller.
        Return CType(results(0),GetLiveAuctionCatalogDetailsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLiveAuctionCatalogDetailsAsync(ByVal GetLiveAuctionCatalogDetailsRequest As GetLiveAuctionCatalogDetailsRequestType)
        ' This overload starts the call without a user state, so its completion cannot be told
        ' apart from other pending calls of the same operation.
        Me.GetLiveAuctionCatalogDetailsAsync(GetLiveAuctionCatalogDetailsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLiveAuctionCatalogDetailsAsync(ByVal GetLiveAuctionCatalogDetailsRequest As GetLiveAuctionCatalogDetailsRequestType, ByVal userState As Object)
        ' The completion delegate is created here on first use and bound to
        ' OnGetLiveAuctionCatalogDetailsOperationCompleted, which must keep a signature taking one
        ' Object to fit the delegate.
        If (Me.GetLiveAuctionCatalogDetailsOperationCompleted Is Nothing) Then
            Me.GetLiveAuctionCatalogDetailsOperationCompleted = AddressOf Me.OnGetLiveAuctionCatalogDetailsOperationCompleted
        End If
        ' This is the last operation in the file. As with the others, the method name string must
        ' stay identical to the synchronous function's name for the base class to find its SOAP
        ' settings.
        Me.InvokeAsync("GetLiveAuctionCatalogDetails", New Object() {GetLiveAuctionCatalogDetailsRequest}, Me.GetLiveAuctionCatalogDetailsOperationCompleted, userState)
    End Sub
    
End Class
