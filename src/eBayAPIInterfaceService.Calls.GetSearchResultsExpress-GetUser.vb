' Wraps a set of remote SOAP operations as typed methods on a web service client, each offered as
' a blocking call and as an event-based asynchronous call. A blocking call hands its single
' request object to the base class's Invoke under the operation's name, then casts the first
' element of the returned array to the matching response type. An asynchronous call caches a
' completion callback in a per-operation field and passes it to InvokeAsync along with the
' caller's state. The private completion handler then turns the base class's untyped result into a
' typed event. Each blocking method here declares the RequesterCredentials header as in and out,
' so that member's value is shared by every such call on one instance.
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
    ''' Two-argument form. userState travels unchanged to the completed event, so a handler can tell
    ''' overlapping calls apart, for example when each call passes its own request id.
    ''' </summary>
    Public Overloads Sub GetSearchResultsExpressAsync(ByVal GetSearchResultsExpressRequest As GetSearchResultsExpressRequestType, ByVal userState As Object)
        ' The callback delegate is built only once per client instance and then reused, so every
        ' GetSearchResultsExpress call on this object completes through the same handler.
        If (Me.GetSearchResultsExpressOperationCompleted Is Nothing) Then
            Me.GetSearchResultsExpressOperationCompleted = AddressOf Me.OnGetSearchResultsExpressOperationCompleted
        End If
        ' InvokeAsync looks up the client method by this string to read its SOAP attributes, so
        ' the name must match exactly. The request goes in a one-element array because the
        ' operation takes a single body element.
        Me.InvokeAsync("GetSearchResultsExpress", New Object() {GetSearchResultsExpressRequest}, Me.GetSearchResultsExpressOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous call finishes. The base class posts it through the asynchronous
    ''' operation it started, normally onto the synchronization context that was current when the
    ''' call began.
    ''' </summary>
    Private Sub OnGetSearchResultsExpressOperationCompleted(ByVal arg As Object)
        ' GetSearchResultsExpressCompletedEvent is the hidden delegate field that VB generates for
        ' the event. When nobody has subscribed, no typed arguments are built and the result is
        ' simply dropped.
        If (Not (Me.GetSearchResultsExpressCompletedEvent) Is Nothing) Then
            ' The base class hands this callback an InvokeCompletedEventArgs. Any other argument
            ' type would throw InvalidCastException at this cast.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the deserialized response array, Error carries any fault or
            ' transport exception, and Cancelled reports whether CancelAsync stopped the call. All
            ' four values pass straight into the typed arguments.
            RaiseEvent GetSearchResultsExpressCompleted(Me, New GetSearchResultsExpressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' RequesterCredentials names a member of this client. With InOut it is serialized into the
    ''' outgoing header and updated from the response header, so later calls on the same instance
    ''' carry whatever the last response set. Bare style makes the request object itself the body
    ''' element, with no wrapper named after the method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetSellerEvents(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetSellerEventsRequest As GetSellerEventsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetSellerEventsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetSellerEventsResponseType
        ' Invoke blocks until the response arrives. A SOAP fault comes back as a SoapException and
        ' a network failure as a WebException, so in those cases nothing is returned.
        Dim results() As Object = Me.Invoke("GetSellerEvents", New Object() {GetSellerEventsRequest})
        ' With bare style and one return value, the array holds a single element. The XmlElement
        ' name on the return type expects the body element GetSellerEventsResponse.
        Return CType(results(0),GetSellerEventsResponseType)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. The completed event's UserState is
    ''' then Nothing, so concurrent GetSellerEvents calls cannot be told apart by state.
    ''' </summary>
    Public Overloads Sub GetSellerEventsAsync(ByVal GetSellerEventsRequest As GetSellerEventsRequestType)
        Me.GetSellerEventsAsync(GetSellerEventsRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Trace of a call: GetSellerEventsAsync(req) forwards here with Nothing. The first call stores
    ''' the address of OnGetSellerEventsOperationCompleted, InvokeAsync sends the request, and on
    ''' completion that handler raises GetSellerEventsCompleted.
    ''' </summary>
    Public Overloads Sub GetSellerEventsAsync(ByVal GetSellerEventsRequest As GetSellerEventsRequestType, ByVal userState As Object)
        If (Me.GetSellerEventsOperationCompleted Is Nothing) Then
            Me.GetSellerEventsOperationCompleted = AddressOf Me.OnGetSellerEventsOperationCompleted
        End If
        Me.InvokeAsync("GetSellerEvents", New Object() {GetSellerEventsRequest}, Me.GetSellerEventsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Only GetSellerEventsCompleted subscribers see this result. The blocking GetSellerEvents
    ''' function plays no part in the asynchronous path.
    ''' </summary>
    Private Sub OnGetSellerEventsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSellerEventsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' RaiseEvent calls subscribers synchronously, so an exception thrown by a handler
            ' propagates out of this method on whatever thread runs the callback.
            RaiseEvent GetSellerEventsCompleted(Me, New GetSellerEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The namespace on the parameter's XmlElement places the request body element in
    ''' urn:ebay:apis:eBLBaseComponents. Changing that namespace changes the element that goes on
    ''' the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetSellerList(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetSellerListRequest As GetSellerListRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetSellerListResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetSellerListResponseType
        ' Invoke finds this class's method by this string. Renaming GetSellerList without updating
        ' the string leaves Invoke unable to locate the SOAP metadata.
        Dim results() As Object = Me.Invoke("GetSellerList", New Object() {GetSellerListRequest})
        ' The cast throws if the deserialized body is not a GetSellerListResponseType; that cannot
        ' happen while the return attribute names GetSellerListResponse.
        Return CType(results(0),GetSellerListResponseType)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing state, so the handler's UserState is Nothing.
    ''' </summary>
    Public Overloads Sub GetSellerListAsync(ByVal GetSellerListRequest As GetSellerListRequestType)
        Me.GetSellerListAsync(GetSellerListRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetSellerListAsync(ByVal GetSellerListRequest As GetSellerListRequestType, ByVal userState As Object)
        ' None of these methods clears the field. If something set it back to Nothing, this check
        ' would simply rebuild the delegate.
        If (Me.GetSellerListOperationCompleted Is Nothing) Then
            Me.GetSellerListOperationCompleted = AddressOf Me.OnGetSellerListOperationCompleted
        End If
        ' The call returns at once. Completion arrives only through GetSellerListCompleted, never
        ' as a return value.
        Me.InvokeAsync("GetSellerList", New Object() {GetSellerListRequest}, Me.GetSellerListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSellerListOperationCompleted(ByVal arg As Object)
        ' Without this guard, a call made with no subscribers would still complete but would
        ' report nothing.
        If (Not (Me.GetSellerListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSellerListCompleted(Me, New GetSellerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A synchronous round trip. The calling thread waits until the service answers or the base
    ''' class's Timeout expires, so calling it from a UI thread freezes the interface for that time.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetSellerPayments(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetSellerPaymentsRequest As GetSellerPaymentsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetSellerPaymentsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetSellerPaymentsResponseType
        ' The request is the only element in the parameter array, because the operation's body is
        ' exactly one element.
        Dim results() As Object = Me.Invoke("GetSellerPayments", New Object() {GetSellerPaymentsRequest})
        Return CType(results(0),GetSellerPaymentsResponseType)
    End Function
    
    Public Overloads Sub GetSellerPaymentsAsync(ByVal GetSellerPaymentsRequest As GetSellerPaymentsRequestType)
        ' Equivalent to calling the two-argument overload with Nothing.
        Me.GetSellerPaymentsAsync(GetSellerPaymentsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetSellerPaymentsAsync(ByVal GetSellerPaymentsRequest As GetSellerPaymentsRequestType, ByVal userState As Object)
        ' Overlapping GetSellerPaymentsAsync calls share this single cached callback. Only
        ' userState separates their results.
        If (Me.GetSellerPaymentsOperationCompleted Is Nothing) Then
            Me.GetSellerPaymentsOperationCompleted = AddressOf Me.OnGetSellerPaymentsOperationCompleted
        End If
        Me.InvokeAsync("GetSellerPayments", New Object() {GetSellerPaymentsRequest}, Me.GetSellerPaymentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSellerPaymentsOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field instead of the event itself, because VB does not allow
        ' an event to be tested directly for Nothing.
        If (Not (Me.GetSellerPaymentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when CancelAsync was called with this call's userState before the
            ' call finished.
            RaiseEvent GetSellerPaymentsCompleted(Me, New GetSellerPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same credentials header and literal, bare binding as the other operations. Only the
    ''' request and response element types differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetSellerTransactions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetSellerTransactionsRequest As GetSellerTransactionsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetSellerTransactionsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetSellerTransactionsResponseType
        ' Any request fields left unset are serialized according to the rules of the request
        ' type's XML attributes.
        Dim results() As Object = Me.Invoke("GetSellerTransactions", New Object() {GetSellerTransactionsRequest})
        Return CType(results(0),GetSellerTransactionsResponseType)
    End Function
    
    ''' <summary>
    ''' Single-argument convenience form, with no state attached.
    ''' </summary>
    Public Overloads Sub GetSellerTransactionsAsync(ByVal GetSellerTransactionsRequest As GetSellerTransactionsRequestType)
        Me.GetSellerTransactionsAsync(GetSellerTransactionsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetSellerTransactionsAsync(ByVal GetSellerTransactionsRequest As GetSellerTransactionsRequestType, ByVal userState As Object)
        ' Creates the delegate lazily on the first GetSellerTransactionsAsync call.
        If (Me.GetSellerTransactionsOperationCompleted Is Nothing) Then
            Me.GetSellerTransactionsOperationCompleted = AddressOf Me.OnGetSellerTransactionsOperationCompleted
        End If
        ' The userState argument is also the key that CancelAsync uses to cancel this particular
        ' pending call.
        Me.InvokeAsync("GetSellerTransactions", New Object() {GetSellerTransactionsRequest}, Me.GetSellerTransactionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSellerTransactionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSellerTransactionsCompletedEvent) Is Nothing) Then
            ' invokeArgs.Results is the same object array that Invoke would return synchronously,
            ' so element zero holds the response.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSellerTransactionsCompleted(Me, New GetSellerTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The credentials member must hold a value before the call if the service expects it. The
    ''' header is read from that member at send time.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetStore(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetStoreRequest As GetStoreRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetStoreResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetStoreResponseType
        ' Blocks, then unwraps a single response object. A fault raises an exception instead of
        ' returning a value.
        Dim results() As Object = Me.Invoke("GetStore", New Object() {GetStoreRequest})
        Return CType(results(0),GetStoreResponseType)
    End Function
    
    Public Overloads Sub GetStoreAsync(ByVal GetStoreRequest As GetStoreRequestType)
        Me.GetStoreAsync(GetStoreRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' For example, GetStoreAsync(req, 7) delivers 7 as UserState in the GetStoreCompleted
    ''' arguments.
    ''' </summary>
    Public Overloads Sub GetStoreAsync(ByVal GetStoreRequest As GetStoreRequestType, ByVal userState As Object)
        If (Me.GetStoreOperationCompleted Is Nothing) Then
            Me.GetStoreOperationCompleted = AddressOf Me.OnGetStoreOperationCompleted
        End If
        Me.InvokeAsync("GetStore", New Object() {GetStoreRequest}, Me.GetStoreOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStoreOperationCompleted(ByVal arg As Object)
        ' If subscribers detach between completion and this check, the event is skipped without
        ' raising any error.
        If (Not (Me.GetStoreCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetStoreCompleted(Me, New GetStoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The return attribute's element name, GetStoreCategoryUpdateStatusResponse, must match the
    ''' response body element for deserialization to yield this type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetStoreCategoryUpdateStatus(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetStoreCategoryUpdateStatusRequest As GetStoreCategoryUpdateStatusRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetStoreCategoryUpdateStatusResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetStoreCategoryUpdateStatusResponseType
        Dim results() As Object = Me.Invoke("GetStoreCategoryUpdateStatus", New Object() {GetStoreCategoryUpdateStatusRequest})
        ' Element zero is the only result under bare style.
        Return CType(results(0),GetStoreCategoryUpdateStatusResponseType)
    End Function
    
    Public Overloads Sub GetStoreCategoryUpdateStatusAsync(ByVal GetStoreCategoryUpdateStatusRequest As GetStoreCategoryUpdateStatusRequestType)
        Me.GetStoreCategoryUpdateStatusAsync(GetStoreCategoryUpdateStatusRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same pattern as the other operations: cache the handler, then start the call
    ''' with the caller's state.
    ''' </summary>
    Public Overloads Sub GetStoreCategoryUpdateStatusAsync(ByVal GetStoreCategoryUpdateStatusRequest As GetStoreCategoryUpdateStatusRequestType, ByVal userState As Object)
        If (Me.GetStoreCategoryUpdateStatusOperationCompleted Is Nothing) Then
            Me.GetStoreCategoryUpdateStatusOperationCompleted = AddressOf Me.OnGetStoreCategoryUpdateStatusOperationCompleted
        End If
        Me.InvokeAsync("GetStoreCategoryUpdateStatus", New Object() {GetStoreCategoryUpdateStatusRequest}, Me.GetStoreCategoryUpdateStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStoreCategoryUpdateStatusOperationCompleted(ByVal arg As Object)
        ' The hidden field GetStoreCategoryUpdateStatusCompletedEvent exists only because the
        ' event is declared on this class.
        If (Not (Me.GetStoreCategoryUpdateStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetStoreCategoryUpdateStatusCompleted(Me, New GetStoreCategoryUpdateStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Both the request and the response elements live in the same XML namespace, as the two
    ''' XmlElement attributes on this method declare.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetStoreCustomPage(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetStoreCustomPageRequest As GetStoreCustomPageRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetStoreCustomPageResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetStoreCustomPageResponseType
        ' The string and the method name are kept identical, which the base class's reflection
        ' lookup depends on.
        Dim results() As Object = Me.Invoke("GetStoreCustomPage", New Object() {GetStoreCustomPageRequest})
        Return CType(results(0),GetStoreCustomPageResponseType)
    End Function
    
    Public Overloads Sub GetStoreCustomPageAsync(ByVal GetStoreCustomPageRequest As GetStoreCustomPageRequestType)
        Me.GetStoreCustomPageAsync(GetStoreCustomPageRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Calls that finish in any order each raise GetStoreCustomPageCompleted once, distinguished
    ''' only by their userState.
    ''' </summary>
    Public Overloads Sub GetStoreCustomPageAsync(ByVal GetStoreCustomPageRequest As GetStoreCustomPageRequestType, ByVal userState As Object)
        If (Me.GetStoreCustomPageOperationCompleted Is Nothing) Then
            Me.GetStoreCustomPageOperationCompleted = AddressOf Me.OnGetStoreCustomPageOperationCompleted
        End If
        Me.InvokeAsync("GetStoreCustomPage", New Object() {GetStoreCustomPageRequest}, Me.GetStoreCustomPageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStoreCustomPageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetStoreCustomPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new event-args object is built for each completion, so handlers never share
            ' argument instances.
            RaiseEvent GetStoreCustomPageCompleted(Me, New GetStoreCustomPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' If the response header comes back, RequesterCredentials is replaced by it after this call,
    ''' because the header direction is InOut.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetStoreOptions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetStoreOptionsRequest As GetStoreOptionsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetStoreOptionsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetStoreOptionsResponseType
        ' Exceptions from serialization or transport escape to the caller unchanged.
        Dim results() As Object = Me.Invoke("GetStoreOptions", New Object() {GetStoreOptionsRequest})
        Return CType(results(0),GetStoreOptionsResponseType)
    End Function
    
    Public Overloads Sub GetStoreOptionsAsync(ByVal GetStoreOptionsRequest As GetStoreOptionsRequestType)
        Me.GetStoreOptionsAsync(GetStoreOptionsRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Passing the same userState to two pending calls makes their completions indistinguishable to
    ''' handlers.
    ''' </summary>
    Public Overloads Sub GetStoreOptionsAsync(ByVal GetStoreOptionsRequest As GetStoreOptionsRequestType, ByVal userState As Object)
        If (Me.GetStoreOptionsOperationCompleted Is Nothing) Then
            Me.GetStoreOptionsOperationCompleted = AddressOf Me.OnGetStoreOptionsOperationCompleted
        End If
        Me.InvokeAsync("GetStoreOptions", New Object() {GetStoreOptionsRequest}, Me.GetStoreOptionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStoreOptionsOperationCompleted(ByVal arg As Object)
        ' A call that completes with no handler attached loses its result entirely. Subscribe
        ' before calling to receive it.
        If (Not (Me.GetStoreOptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetStoreOptionsCompleted(Me, New GetStoreOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Stays in the same binding family as the other operations, with a literal, bare body and the
    ''' credentials header in both directions.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetStorePreferences(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetStorePreferencesRequest As GetStorePreferencesRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetStorePreferencesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetStorePreferencesResponseType
        ' The synchronous path: no events fire, and the typed response is returned directly.
        Dim results() As Object = Me.Invoke("GetStorePreferences", New Object() {GetStorePreferencesRequest})
        Return CType(results(0),GetStorePreferencesResponseType)
    End Function
    
    Public Overloads Sub GetStorePreferencesAsync(ByVal GetStorePreferencesRequest As GetStorePreferencesRequestType)
        Me.GetStorePreferencesAsync(GetStorePreferencesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetStorePreferencesAsync(ByVal GetStorePreferencesRequest As GetStorePreferencesRequestType, ByVal userState As Object)
        ' The lazy initialisation here is not synchronised, so two threads making a first call
        ' together may each assign an equivalent delegate.
        If (Me.GetStorePreferencesOperationCompleted Is Nothing) Then
            Me.GetStorePreferencesOperationCompleted = AddressOf Me.OnGetStorePreferencesOperationCompleted
        End If
        Me.InvokeAsync("GetStorePreferences", New Object() {GetStorePreferencesRequest}, Me.GetStorePreferencesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStorePreferencesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetStorePreferencesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The result crosses back to the subscriber through the typed args, whose constructor
            ' receives the raw four-part result.
            RaiseEvent GetStorePreferencesCompleted(Me, New GetStorePreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlElement on the parameter fixes the namespace, while the element name comes from the
    ''' request type's own serialization attributes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetSuggestedCategories(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetSuggestedCategoriesRequest As GetSuggestedCategoriesRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetSuggestedCategoriesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetSuggestedCategoriesResponseType
        ' The operation name is sent to the base class unchanged.
        Dim results() As Object = Me.Invoke("GetSuggestedCategories", New Object() {GetSuggestedCategoriesRequest})
        Return CType(results(0),GetSuggestedCategoriesResponseType)
    End Function
    
    Public Overloads Sub GetSuggestedCategoriesAsync(ByVal GetSuggestedCategoriesRequest As GetSuggestedCategoriesRequestType)
        Me.GetSuggestedCategoriesAsync(GetSuggestedCategoriesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetSuggestedCategoriesAsync(ByVal GetSuggestedCategoriesRequest As GetSuggestedCategoriesRequestType, ByVal userState As Object)
        ' The cached callback outlives any single call, so it belongs to the client instance.
        If (Me.GetSuggestedCategoriesOperationCompleted Is Nothing) Then
            Me.GetSuggestedCategoriesOperationCompleted = AddressOf Me.OnGetSuggestedCategoriesOperationCompleted
        End If
        Me.InvokeAsync("GetSuggestedCategories", New Object() {GetSuggestedCategoriesRequest}, Me.GetSuggestedCategoriesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSuggestedCategoriesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSuggestedCategoriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSuggestedCategoriesCompleted(Me, New GetSuggestedCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call, with the same credentials behaviour as the methods above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetTaxTable(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetTaxTableRequest As GetTaxTableRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetTaxTableResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetTaxTableResponseType
        Dim results() As Object = Me.Invoke("GetTaxTable", New Object() {GetTaxTableRequest})
        ' Returns Nothing only if the deserialized element zero is itself Nothing.
        Return CType(results(0),GetTaxTableResponseType)
    End Function
    
    Public Overloads Sub GetTaxTableAsync(ByVal GetTaxTableRequest As GetTaxTableRequestType)
        Me.GetTaxTableAsync(GetTaxTableRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetTaxTableAsync(ByVal GetTaxTableRequest As GetTaxTableRequestType, ByVal userState As Object)
        ' Same lazy cache, this time for the GetTaxTable callback field.
        If (Me.GetTaxTableOperationCompleted Is Nothing) Then
            Me.GetTaxTableOperationCompleted = AddressOf Me.OnGetTaxTableOperationCompleted
        End If
        Me.InvokeAsync("GetTaxTable", New Object() {GetTaxTableRequest}, Me.GetTaxTableOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTaxTableOperationCompleted(ByVal arg As Object)
        ' The guard prevents creating GetTaxTableCompletedEventArgs when there are no listeners.
        If (Not (Me.GetTaxTableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTaxTableCompleted(Me, New GetTaxTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetUser follows the same contract: one request element in, one GetUserResponse element out,
    ''' with credentials carried in the header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials",Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetUser(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetUserRequest As GetUserRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetUserResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetUserResponseType
        ' Invoke serializes GetUserRequest as the body, sends it, and waits for the reply.
        Dim results() As Object = Me.Invoke("GetUser", New Object() {GetUserRequest})
        Return CType(results(0),GetUserResponseType)
    End Function
    
    ''' <summary>
    ''' Trace of a call: GetUserAsync(req) calls GetUserAsync(req, Nothing).
    ''' </summary>
    Public Overloads Sub GetUserAsync(ByVal GetUserRequest As GetUserRequestType)
        Me.GetUserAsync(GetUserRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetUserAsync(ByVal GetUserRequest As GetUserRequestType, ByVal userState As Object)
        ' The first call stores the address of OnGetUserOperationCompleted, and later calls reuse
        ' it.
        If (Me.GetUserOperationCompleted Is Nothing) Then
            Me.GetUserOperationCompleted = AddressOf Me.OnGetUserOperationCompleted
        End If
        ' InvokeAsync returns at once, and the reply is later delivered to the cached callback.
        Me.InvokeAsync("GetUser", New Object() {GetUserRequest}, Me.GetUserOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserOperationCompleted(ByVal arg As Object)
        ' Only when GetUserCompleted has subscribers does the handler wrap the result.
        If (Not (Me.GetUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' In the traced call, the subscribers receive this client as sender and Nothing as
            ' UserState, along with the response or the error.
            RaiseEvent GetUserCompleted(Me, New GetUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
