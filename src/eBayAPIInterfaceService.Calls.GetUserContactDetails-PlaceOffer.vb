' Exposes twelve SOAP operations of the service whose messages use the
' urn:ebay:apis:eBLBaseComponents namespace, as members of a partial SoapHttpClientProtocol proxy,
' and every operation has the same three-part shape. A synchronous function passes its one request
' object to Invoke, which sends it as the literal body element and returns the deserialized
' response as the first result. An Async pair starts the same call without blocking: the
' one-argument overload forwards a Nothing user state, and the two-argument overload creates a
' completion delegate on first use, keeps it in a per-operation field and calls InvokeAsync. When
' the call finishes, the private On...OperationCompleted method turns the library's
' InvokeCompletedEventArgs into the operation's typed completed-event arguments and raises the
' matching event, but only if a handler is attached. Every operation sends the
' RequesterCredentials SOAP header and reads it back.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class eBayAPIInterfaceService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetUserContactDetails(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal GetUserContactDetailsRequest As GetUserContactDetailsRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetUserContactDetailsResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> GetUserContactDetailsResponseType
        ' Invoke finds the operation by this string, so it must match the method's own name. It
        ' applies the attributes above to build a document/literal, bare envelope whose body is
        ' the single request object, sends it with an empty SOAPAction and blocks until the reply
        ' arrives. A SOAP fault is thrown from here as an exception rather than returned.
        Dim results() As Object = Me.Invoke("GetUserContactDetails", New Object() {GetUserContactDetailsRequest})
        ' With the bare parameter style the reply has one body part, so element 0 holds the
        ' deserialized GetUserContactDetailsResponse element; the cast only narrows it from Object
        ' to the declared type.
        Return CType(results(0),GetUserContactDetailsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserContactDetailsAsync(ByVal GetUserContactDetailsRequest As GetUserContactDetailsRequestType)
        ' Overload for callers that need no state. Handlers then see UserState as Nothing and
        ' cannot tell apart overlapping calls made this way.
        Me.GetUserContactDetailsAsync(GetUserContactDetailsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserContactDetailsAsync(ByVal GetUserContactDetailsRequest As GetUserContactDetailsRequestType, ByVal userState As Object)
        ' The completion delegate is created once and kept in a field that all later async calls
        ' of this operation on the same proxy share, so repeated calls do not each build a new
        ' delegate.
        If (Me.GetUserContactDetailsOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completions come back to this proxy's own
            ' event.
            Me.GetUserContactDetailsOperationCompleted = AddressOf Me.OnGetUserContactDetailsOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply, a fault or a cancellation arrives, it calls
        ' the cached delegate with an InvokeCompletedEventArgs, and userState is returned
        ' unchanged inside it so the caller can match the completion to this request.
        Me.InvokeAsync("GetUserContactDetails", New Object() {GetUserContactDetailsRequest}, Me.GetUserContactDetailsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped library callback into the public, typed GetUserContactDetailsCompleted
    ''' event.
    ''' </summary>
    Private Sub OnGetUserContactDetailsOperationCompleted(ByVal arg As Object)
        ' GetUserContactDetailsCompletedEvent is the hidden delegate field behind the event. If
        ' nobody has subscribed when the call completes, the whole outcome is dropped silently,
        ' including any error.
        If (Not (Me.GetUserContactDetailsCompletedEvent) Is Nothing) Then
            ' The cast holds because this method is reached through the delegate handed to
            ' InvokeAsync, and that callback supplies InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values pass through unchanged. Results carries the response array, Error
            ' carries any failure instead of throwing it, Cancelled marks an aborted call, and
            ' UserState is the caller's token.
            RaiseEvent GetUserContactDetailsCompleted(Me, New GetUserContactDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetUserDisputes(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal GetUserDisputesRequest As GetUserDisputesRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetUserDisputesResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> GetUserDisputesResponseType
        ' The string has to stay identical to this method's name. Invoke uses it to find the
        ' method's SOAP attributes, so renaming one without the other breaks the call at run time,
        ' not at compile time.
        Dim results() As Object = Me.Invoke("GetUserDisputes", New Object() {GetUserDisputesRequest})
        ' A fault never reaches this line because Invoke throws first. Index 0 is the
        ' GetUserDisputesResponse body element.
        Return CType(results(0),GetUserDisputesResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserDisputesAsync(ByVal GetUserDisputesRequest As GetUserDisputesRequestType)
        ' Example: GetUserDisputesAsync(req) calls the two-argument overload with Nothing. That
        ' overload sends the request, and later GetUserDisputesCompleted is raised with UserState
        ' set to Nothing.
        Me.GetUserDisputesAsync(GetUserDisputesRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserDisputesAsync(ByVal GetUserDisputesRequest As GetUserDisputesRequestType, ByVal userState As Object)
        ' Only the first async call of this operation on this proxy finds the field empty. Later
        ' calls, even overlapping ones, reuse the same delegate.
        If (Me.GetUserDisputesOperationCompleted Is Nothing) Then
            Me.GetUserDisputesOperationCompleted = AddressOf Me.OnGetUserDisputesOperationCompleted
        End If
        ' The request is wrapped in a one-element array because the bare style sends that one
        ' object as the whole body.
        Me.InvokeAsync("GetUserDisputes", New Object() {GetUserDisputesRequest}, Me.GetUserDisputesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserDisputesOperationCompleted(ByVal arg As Object)
        ' Returning early when no handler is attached also avoids building the typed arguments.
        ' RaiseEvent alone would already do nothing without handlers.
        If (Not (Me.GetUserDisputesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed call still raises the event, with Error set, so handlers should check Error
            ' and Cancelled before they read any result.
            RaiseEvent GetUserDisputesCompleted(Me, New GetUserDisputesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetUserPreferences(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal GetUserPreferencesRequest As GetUserPreferencesRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetUserPreferencesResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> GetUserPreferencesResponseType
        ' Blocks the calling thread for the full round trip. Called from a UI thread, it freezes
        ' that thread until the service answers or the proxy's Timeout runs out.
        Dim results() As Object = Me.Invoke("GetUserPreferences", New Object() {GetUserPreferencesRequest})
        ' CType checks the type at run time, and a Nothing in index 0 is returned as Nothing.
        Return CType(results(0),GetUserPreferencesResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserPreferencesAsync(ByVal GetUserPreferencesRequest As GetUserPreferencesRequestType)
        ' Lets callers that make one call at a time leave out the state argument.
        Me.GetUserPreferencesAsync(GetUserPreferencesRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserPreferencesAsync(ByVal GetUserPreferencesRequest As GetUserPreferencesRequestType, ByVal userState As Object)
        If (Me.GetUserPreferencesOperationCompleted Is Nothing) Then
            Me.GetUserPreferencesOperationCompleted = AddressOf Me.OnGetUserPreferencesOperationCompleted
        End If
        ' Unlike the synchronous function, a server fault is not thrown here. It arrives later in
        ' the event's Error.
        Me.InvokeAsync("GetUserPreferences", New Object() {GetUserPreferencesRequest}, Me.GetUserPreferencesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserPreferencesOperationCompleted(ByVal arg As Object)
        ' The handler list is read when the call completes, not when it starts. A handler added
        ' after GetUserPreferencesAsync returns, but before the reply comes in, still receives the
        ' result.
        If (Not (Me.GetUserPreferencesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender passed is this proxy, so one handler attached to several proxies can tell
            ' which one finished.
            RaiseEvent GetUserPreferencesCompleted(Me, New GetUserPreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetVeROReasonCodeDetails(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal GetVeROReasonCodeDetailsRequest As GetVeROReasonCodeDetailsRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetVeROReasonCodeDetailsResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> GetVeROReasonCodeDetailsResponseType
        ' The header attribute is InOut, so the current RequesterCredentials value is written into
        ' the request envelope, and any such header in the reply is written back to that member
        ' before this returns.
        Dim results() As Object = Me.Invoke("GetVeROReasonCodeDetails", New Object() {GetVeROReasonCodeDetailsRequest})
        ' The response element is matched by the name GetVeROReasonCodeDetailsResponse in the
        ' eBLBaseComponents namespace, as the return-value attribute declares.
        Return CType(results(0),GetVeROReasonCodeDetailsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetVeROReasonCodeDetailsAsync(ByVal GetVeROReasonCodeDetailsRequest As GetVeROReasonCodeDetailsRequestType)
        ' Forwards with Nothing as the state, so every call made through this overload shares the
        ' same, empty token.
        Me.GetVeROReasonCodeDetailsAsync(GetVeROReasonCodeDetailsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetVeROReasonCodeDetailsAsync(ByVal GetVeROReasonCodeDetailsRequest As GetVeROReasonCodeDetailsRequestType, ByVal userState As Object)
        ' The field is filled only when it is Nothing, so after the first call this test simply
        ' falls through.
        If (Me.GetVeROReasonCodeDetailsOperationCompleted Is Nothing) Then
            Me.GetVeROReasonCodeDetailsOperationCompleted = AddressOf Me.OnGetVeROReasonCodeDetailsOperationCompleted
        End If
        ' Example: with userState = 7, the handler later receives
        ' GetVeROReasonCodeDetailsCompletedEventArgs whose UserState is 7, and that ties the
        ' result to this request.
        Me.InvokeAsync("GetVeROReasonCodeDetails", New Object() {GetVeROReasonCodeDetailsRequest}, Me.GetVeROReasonCodeDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetVeROReasonCodeDetailsOperationCompleted(ByVal arg As Object)
        ' No handler means no notification at all, and there is no other place where the outcome
        ' is kept.
        If (Not (Me.GetVeROReasonCodeDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The library's generic arguments are rewrapped in the operation-specific type, so
            ' handlers get a class tied to this one operation.
            RaiseEvent GetVeROReasonCodeDetailsCompleted(Me, New GetVeROReasonCodeDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetVeROReportStatus(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal GetVeROReportStatusRequest As GetVeROReportStatusRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetVeROReportStatusResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> GetVeROReportStatusResponseType
        ' The request goes through the same Invoke path as the other operations. Only the method
        ' string and the request and response types differ from operation to operation.
        Dim results() As Object = Me.Invoke("GetVeROReportStatus", New Object() {GetVeROReportStatusRequest})
        ' Exceptions from transport or deserialization come out of Invoke before this cast runs.
        Return CType(results(0),GetVeROReportStatusResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetVeROReportStatusAsync(ByVal GetVeROReportStatusRequest As GetVeROReportStatusRequestType)
        ' Equal to calling the two-argument overload with Nothing as the state.
        Me.GetVeROReportStatusAsync(GetVeROReportStatusRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetVeROReportStatusAsync(ByVal GetVeROReportStatusRequest As GetVeROReportStatusRequestType, ByVal userState As Object)
        ' The delegate is cached per operation, so this field is separate from the cache fields
        ' that the other operations use.
        If (Me.GetVeROReportStatusOperationCompleted Is Nothing) Then
            Me.GetVeROReportStatusOperationCompleted = AddressOf Me.OnGetVeROReportStatusOperationCompleted
        End If
        ' The request object is captured when the call starts. Changing it after this line while
        ' the call is still running is not coordinated with the send.
        Me.InvokeAsync("GetVeROReportStatus", New Object() {GetVeROReportStatusRequest}, Me.GetVeROReportStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetVeROReportStatusOperationCompleted(ByVal arg As Object)
        ' Checked when the call completes, so handlers removed before that point receive nothing.
        If (Not (Me.GetVeROReportStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a handler shared by several pending status requests match each
            ' completion to the request that started it.
            RaiseEvent GetVeROReportStatusCompleted(Me, New GetVeROReportStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetWantItNowPost(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal GetWantItNowPostRequest As GetWantItNowPostRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetWantItNowPostResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> GetWantItNowPostResponseType
        ' Attributes on the parameter and the return value fix the namespace of both body
        ' elements. Changing either attribute changes what is sent over the wire and what is
        ' parsed back.
        Dim results() As Object = Me.Invoke("GetWantItNowPost", New Object() {GetWantItNowPostRequest})
        ' Element 0 is the only result under the bare style, and it is the deserialized
        ' GetWantItNowPostResponse element.
        Return CType(results(0),GetWantItNowPostResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetWantItNowPostAsync(ByVal GetWantItNowPostRequest As GetWantItNowPostRequestType)
        ' Single-call convenience overload; the state becomes Nothing.
        Me.GetWantItNowPostAsync(GetWantItNowPostRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetWantItNowPostAsync(ByVal GetWantItNowPostRequest As GetWantItNowPostRequestType, ByVal userState As Object)
        ' The check and the assignment are not locked. Two threads starting their first call at
        ' once may each create a delegate, and both delegates point to the same method.
        If (Me.GetWantItNowPostOperationCompleted Is Nothing) Then
            Me.GetWantItNowPostOperationCompleted = AddressOf Me.OnGetWantItNowPostOperationCompleted
        End If
        ' Returns before any network reply arrives, and the outcome is reported only through
        ' GetWantItNowPostCompleted.
        Me.InvokeAsync("GetWantItNowPost", New Object() {GetWantItNowPostRequest}, Me.GetWantItNowPostOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWantItNowPostOperationCompleted(ByVal arg As Object)
        ' With no subscriber, a completed post lookup, whether it succeeded or failed, goes
        ' unreported.
        If (Not (Me.GetWantItNowPostCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps Results, Error, Cancelled and UserState in that order, which is the order the
            ' event-args constructor takes.
            RaiseEvent GetWantItNowPostCompleted(Me, New GetWantItNowPostCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetWantItNowSearchResults(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal GetWantItNowSearchResultsRequest As GetWantItNowSearchResultsRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetWantItNowSearchResultsResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> GetWantItNowSearchResultsResponseType
        ' The request object is serialized as the body element, and null members are subject to
        ' the XmlSerializer rules of the request type.
        Dim results() As Object = Me.Invoke("GetWantItNowSearchResults", New Object() {GetWantItNowSearchResultsRequest})
        ' A well-formed reply whose body is GetWantItNowSearchResultsResponse yields that type
        ' here.
        Return CType(results(0),GetWantItNowSearchResultsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetWantItNowSearchResultsAsync(ByVal GetWantItNowSearchResultsRequest As GetWantItNowSearchResultsRequestType)
        ' Delegates to the overload below with Nothing, so there is one code path for starting the
        ' call.
        Me.GetWantItNowSearchResultsAsync(GetWantItNowSearchResultsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetWantItNowSearchResultsAsync(ByVal GetWantItNowSearchResultsRequest As GetWantItNowSearchResultsRequestType, ByVal userState As Object)
        ' The first async search on this proxy creates the delegate; any later search reuses it.
        If (Me.GetWantItNowSearchResultsOperationCompleted Is Nothing) Then
            Me.GetWantItNowSearchResultsOperationCompleted = AddressOf Me.OnGetWantItNowSearchResultsOperationCompleted
        End If
        ' The delegate and userState passed here are the ones InvokeAsync uses when the search
        ' completes.
        Me.InvokeAsync("GetWantItNowSearchResults", New Object() {GetWantItNowSearchResultsRequest}, Me.GetWantItNowSearchResultsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWantItNowSearchResultsOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing field so that the arguments are built only when someone is
        ' listening.
        If (Not (Me.GetWantItNowSearchResultsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when the proxy's pending call was cancelled, and handlers should
            ' not read a result in that case.
            RaiseEvent GetWantItNowSearchResultsCompleted(Me, New GetWantItNowSearchResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GeteBayDetails(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal GeteBayDetailsRequest As GeteBayDetailsRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GeteBayDetailsResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> GeteBayDetailsResponseType
        ' Sent with the same RequesterCredentials header and literal bare body as every other
        ' operation in the class.
        Dim results() As Object = Me.Invoke("GeteBayDetails", New Object() {GeteBayDetailsRequest})
        ' Narrows index 0 to GeteBayDetailsResponseType; a reply element of a different type fails
        ' this cast.
        Return CType(results(0),GeteBayDetailsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GeteBayDetailsAsync(ByVal GeteBayDetailsRequest As GeteBayDetailsRequestType)
        ' Omits the state, so the completion carries UserState as Nothing.
        Me.GeteBayDetailsAsync(GeteBayDetailsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GeteBayDetailsAsync(ByVal GeteBayDetailsRequest As GeteBayDetailsRequestType, ByVal userState As Object)
        ' The cached delegate is tied to this operation only. Each operation has its own field, so
        ' the delegates never cross between operations.
        If (Me.GeteBayDetailsOperationCompleted Is Nothing) Then
            Me.GeteBayDetailsOperationCompleted = AddressOf Me.OnGeteBayDetailsOperationCompleted
        End If
        ' The operation name string must match GeteBayDetails, because InvokeAsync finds the
        ' method's SOAP attributes by name just as Invoke does.
        Me.InvokeAsync("GeteBayDetails", New Object() {GeteBayDetailsRequest}, Me.GeteBayDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGeteBayDetailsOperationCompleted(ByVal arg As Object)
        ' Exits without any signal when nothing is subscribed.
        If (Not (Me.GeteBayDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised once for each completed GeteBayDetailsAsync call.
            RaiseEvent GeteBayDetailsCompleted(Me, New GeteBayDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GeteBayOfficialTime(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal GeteBayOfficialTimeRequest As GeteBayOfficialTimeRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GeteBayOfficialTimeResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> GeteBayOfficialTimeResponseType
        ' The request type is sent as given. The returned response is the only place the service's
        ' time value reaches the caller.
        Dim results() As Object = Me.Invoke("GeteBayOfficialTime", New Object() {GeteBayOfficialTimeRequest})
        ' The response is returned only after the RequesterCredentials header from the reply has
        ' been written back.
        Return CType(results(0),GeteBayOfficialTimeResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GeteBayOfficialTimeAsync(ByVal GeteBayOfficialTimeRequest As GeteBayOfficialTimeRequestType)
        ' Example: GeteBayOfficialTimeAsync(req) becomes GeteBayOfficialTimeAsync(req, Nothing),
        ' and the later event shows UserState as Nothing.
        Me.GeteBayOfficialTimeAsync(GeteBayOfficialTimeRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GeteBayOfficialTimeAsync(ByVal GeteBayOfficialTimeRequest As GeteBayOfficialTimeRequestType, ByVal userState As Object)
        ' Lazy creation keeps the delegate out of object construction, so it is made only if this
        ' operation is ever called asynchronously.
        If (Me.GeteBayOfficialTimeOperationCompleted Is Nothing) Then
            Me.GeteBayOfficialTimeOperationCompleted = AddressOf Me.OnGeteBayOfficialTimeOperationCompleted
        End If
        ' Starts the request and returns at once; the reply is handled by
        ' OnGeteBayOfficialTimeOperationCompleted.
        Me.InvokeAsync("GeteBayOfficialTime", New Object() {GeteBayOfficialTimeRequest}, Me.GeteBayOfficialTimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGeteBayOfficialTimeOperationCompleted(ByVal arg As Object)
        ' A handler attached after the call completed misses this result, because the event is
        ' raised only once.
        If (Not (Me.GeteBayOfficialTimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the same four fields the library produced, unchanged.
            RaiseEvent GeteBayOfficialTimeCompleted(Me, New GeteBayOfficialTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function IssueRefund(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal IssueRefundRequest As IssueRefundRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("IssueRefundResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> IssueRefundResponseType
        ' A synchronous refund request: a SOAP fault is thrown from Invoke, and a normal reply is
        ' returned below.
        Dim results() As Object = Me.Invoke("IssueRefund", New Object() {IssueRefundRequest})
        ' The cast produces IssueRefundResponseType from the single body element of the reply.
        Return CType(results(0),IssueRefundResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub IssueRefundAsync(ByVal IssueRefundRequest As IssueRefundRequestType)
        ' Uses Nothing for the state, so handlers cannot tell this refund call from other calls
        ' made without state.
        Me.IssueRefundAsync(IssueRefundRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub IssueRefundAsync(ByVal IssueRefundRequest As IssueRefundRequestType, ByVal userState As Object)
        ' Shared, lazily created completion delegate for every IssueRefundAsync call on this
        ' proxy.
        If (Me.IssueRefundOperationCompleted Is Nothing) Then
            Me.IssueRefundOperationCompleted = AddressOf Me.OnIssueRefundOperationCompleted
        End If
        ' Returns immediately. An error from the service is reported only through
        ' IssueRefundCompleted and its Error property.
        Me.InvokeAsync("IssueRefund", New Object() {IssueRefundRequest}, Me.IssueRefundOperationCompleted, userState)
    End Sub
    
    Private Sub OnIssueRefundOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the outcome of the refund request is never surfaced to the caller.
        If (Not (Me.IssueRefundCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event carries Error rather than throwing, so a handler that ignores Error treats
            ' a failed refund like a finished one.
            RaiseEvent IssueRefundCompleted(Me, New IssueRefundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function LeaveFeedback(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal LeaveFeedbackRequest As LeaveFeedbackRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("LeaveFeedbackResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> LeaveFeedbackResponseType
        ' Sends the feedback request synchronously and waits for the reply, under the same header
        ' and body rules as the other operations.
        Dim results() As Object = Me.Invoke("LeaveFeedback", New Object() {LeaveFeedbackRequest})
        ' Index 0 is the LeaveFeedbackResponse element, deserialized into its declared type.
        Return CType(results(0),LeaveFeedbackResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LeaveFeedbackAsync(ByVal LeaveFeedbackRequest As LeaveFeedbackRequestType)
        ' Forwards with Nothing as the user state.
        Me.LeaveFeedbackAsync(LeaveFeedbackRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LeaveFeedbackAsync(ByVal LeaveFeedbackRequest As LeaveFeedbackRequestType, ByVal userState As Object)
        ' Only the first asynchronous feedback call fills this field; after that it is reused.
        If (Me.LeaveFeedbackOperationCompleted Is Nothing) Then
            Me.LeaveFeedbackOperationCompleted = AddressOf Me.OnLeaveFeedbackOperationCompleted
        End If
        ' The outcome of the feedback call comes back later through
        ' OnLeaveFeedbackOperationCompleted.
        Me.InvokeAsync("LeaveFeedback", New Object() {LeaveFeedbackRequest}, Me.LeaveFeedbackOperationCompleted, userState)
    End Sub
    
    Private Sub OnLeaveFeedbackOperationCompleted(ByVal arg As Object)
        ' Drops the result when no handler is attached to LeaveFeedbackCompleted.
        If (Not (Me.LeaveFeedbackCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Cancelled so a handler can tell an aborted feedback call from one that
            ' completed.
            RaiseEvent LeaveFeedbackCompleted(Me, New LeaveFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function PlaceOffer(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal PlaceOfferRequest As PlaceOfferRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("PlaceOfferResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> PlaceOfferResponseType
        ' PlaceOffer follows the same synchronous Invoke path, and the method string matches the
        ' method name as Invoke requires.
        Dim results() As Object = Me.Invoke("PlaceOffer", New Object() {PlaceOfferRequest})
        ' Returns the single deserialized PlaceOfferResponse element; a fault has already been
        ' thrown by Invoke.
        Return CType(results(0),PlaceOfferResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PlaceOfferAsync(ByVal PlaceOfferRequest As PlaceOfferRequestType)
        ' Convenience overload with a Nothing state, so handlers cannot pair overlapping offers
        ' made through it.
        Me.PlaceOfferAsync(PlaceOfferRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PlaceOfferAsync(ByVal PlaceOfferRequest As PlaceOfferRequestType, ByVal userState As Object)
        ' The first async offer on this proxy creates the delegate, and later offers share it.
        If (Me.PlaceOfferOperationCompleted Is Nothing) Then
            Me.PlaceOfferOperationCompleted = AddressOf Me.OnPlaceOfferOperationCompleted
        End If
        ' UserState is the only value handed back unchanged for matching an offer's result to the
        ' call that sent it.
        Me.InvokeAsync("PlaceOffer", New Object() {PlaceOfferRequest}, Me.PlaceOfferOperationCompleted, userState)
    End Sub
    
    Private Sub OnPlaceOfferOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the offer's result or error is never reported.
        If (Not (Me.PlaceOfferCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed arguments from the library's values; the sender is this proxy.
            RaiseEvent PlaceOfferCompleted(Me, New PlaceOfferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
