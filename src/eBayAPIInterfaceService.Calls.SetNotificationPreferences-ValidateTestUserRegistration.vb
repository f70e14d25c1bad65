' Wraps a set of remote SOAP operations as methods on one client proxy, each offered as a blocking
' call and as an event-based asynchronous call. A blocking call hands the single request object to
' Invoke, which serializes it as the literal, bare SOAP body, sends the RequesterCredentials
' header and reads it back from the reply, then returns the deserialized response element. An
' asynchronous call lazily stores a completion delegate in a per-operation field and passes it,
' with optional caller state, to InvokeAsync. When the call ends, that delegate converts the
' framework's InvokeCompletedEventArgs into a typed args object and raises the matching Completed
' event. Credentials, delegate fields and event subscriptions all live on the proxy instance and
' are shared by every call made through it.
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
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetNotificationPreferences(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal SetNotificationPreferencesRequest As SetNotificationPreferencesRequestType) As <System.Xml.Serialization.XmlElementAttribute("SetNotificationPreferencesResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> SetNotificationPreferencesResponseType
        ' Invoke finds the operation's metadata by this method name, so the string must match the
        ' method's own name. Because the parameter style is Bare, the request object becomes the
        ' whole SOAP body element. The call blocks until a reply arrives, and a SOAP fault or
        ' transport failure surfaces as an exception here.
        Dim results() As Object = Me.Invoke("SetNotificationPreferences", New Object() {SetNotificationPreferencesRequest})
        ' Invoke returns the return value first, followed by any ByRef parameters. With one ByVal
        ' parameter the array holds exactly one element, so index 0 is the response; the cast is
        ' needed because Invoke is untyped.
        Return CType(results(0), SetNotificationPreferencesResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub SetNotificationPreferencesAsync(ByVal SetNotificationPreferencesRequest As SetNotificationPreferencesRequestType)
        ' Passing Nothing means the Completed event reports UserState as Nothing, so a handler
        ' cannot tell overlapping calls apart by state when they start through this overload.
        Me.SetNotificationPreferencesAsync(SetNotificationPreferencesRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetNotificationPreferencesAsync(ByVal SetNotificationPreferencesRequest As SetNotificationPreferencesRequestType, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call only and then reused for every
        ' later call of this operation on the same instance.
        If (Me.SetNotificationPreferencesOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance's private handler, which is where the typed
            ' Completed event is raised.
            Me.SetNotificationPreferencesOperationCompleted = AddressOf Me.OnSetNotificationPreferencesOperationCompleted
        End If
        ' InvokeAsync returns at once. The userState travels with the request and comes back
        ' unchanged in the completion args, which lets a handler match a result to the call that
        ' started it.
        Me.InvokeAsync("SetNotificationPreferences", New Object() {SetNotificationPreferencesRequest}, Me.SetNotificationPreferencesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Called by the framework once the asynchronous call finishes, whether it succeeded, failed or
    ''' was cancelled. The argument is typed Object because the callback signature is not specific
    ''' to this operation.
    ''' </summary>
    Private Sub OnSetNotificationPreferencesOperationCompleted(ByVal arg As Object)
        ' SetNotificationPreferencesCompletedEvent is the backing field that Visual Basic creates
        ' for the SetNotificationPreferencesCompleted event, and it is Nothing while no handler is
        ' attached. Testing it skips building event args that no handler would receive.
        If (Not (Me.SetNotificationPreferencesCompletedEvent) Is Nothing) Then
            ' The cast depends on InvokeAsync passing an InvokeCompletedEventArgs to its callback;
            ' any other argument type would raise InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are passed through unchanged. When the call failed or was cancelled,
            ' Error or Cancelled is set and no response was deserialized, so handlers need to
            ' check those before reading the result.
            RaiseEvent SetNotificationPreferencesCompleted(Me, New SetNotificationPreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetPictureManagerDetails(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal SetPictureManagerDetailsRequest As SetPictureManagerDetailsRequestType) As <System.Xml.Serialization.XmlElementAttribute("SetPictureManagerDetailsResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> SetPictureManagerDetailsResponseType
        ' Same request path as the other blocking calls: the request goes out as the body element
        ' in the eBLBaseComponents namespace, and the reply is read from the
        ' SetPictureManagerDetailsResponse element named on the return type.
        Dim results() As Object = Me.Invoke("SetPictureManagerDetails", New Object() {SetPictureManagerDetailsRequest})
        ' A reply whose body cannot be deserialized fails inside Invoke, so a successful return
        ' always reaches this cast with the single response object.
        Return CType(results(0), SetPictureManagerDetailsResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub SetPictureManagerDetailsAsync(ByVal SetPictureManagerDetailsRequest As SetPictureManagerDetailsRequestType)
        ' Forwards with a Nothing state to the two-argument overload, which does all the work.
        Me.SetPictureManagerDetailsAsync(SetPictureManagerDetailsRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetPictureManagerDetailsAsync(ByVal SetPictureManagerDetailsRequest As SetPictureManagerDetailsRequestType, ByVal userState As Object)
        ' This null check runs on every call; only the first call writes the field, so later calls
        ' reuse the delegate that is already stored.
        If (Me.SetPictureManagerDetailsOperationCompleted Is Nothing) Then
            Me.SetPictureManagerDetailsOperationCompleted = AddressOf Me.OnSetPictureManagerDetailsOperationCompleted
        End If
        ' Each call starts its own request; the shared delegate only routes completions to
        ' OnSetPictureManagerDetailsOperationCompleted.
        Me.InvokeAsync("SetPictureManagerDetails", New Object() {SetPictureManagerDetailsRequest}, Me.SetPictureManagerDetailsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Translates the generic completion data into the typed SetPictureManagerDetails event.
    ''' </summary>
    Private Sub OnSetPictureManagerDetailsOperationCompleted(ByVal arg As Object)
        ' The event is raised only while at least one handler is attached; completions with no
        ' subscriber are discarded silently.
        If (Not (Me.SetPictureManagerDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender passed to handlers is this proxy, so one handler can serve several proxy
            ' instances and still tell them apart.
            RaiseEvent SetPictureManagerDetailsCompleted(Me, New SetPictureManagerDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetPromotionRules(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal SetPromotionRulesRequest As SetPromotionRulesRequestType) As <System.Xml.Serialization.XmlElementAttribute("SetPromotionRulesResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> SetPromotionRulesResponseType
        ' Invoke also writes back the RequesterCredentials header if the response carries one,
        ' because the header direction is InOut.
        Dim results() As Object = Me.Invoke("SetPromotionRules", New Object() {SetPromotionRulesRequest})
        ' The response is returned as is; this method does no status checks, so callers read any
        ' result fields on the response type themselves.
        Return CType(results(0), SetPromotionRulesResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub SetPromotionRulesAsync(ByVal SetPromotionRulesRequest As SetPromotionRulesRequestType)
        ' Shorthand overload for callers that need no correlation state.
        Me.SetPromotionRulesAsync(SetPromotionRulesRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetPromotionRulesAsync(ByVal SetPromotionRulesRequest As SetPromotionRulesRequestType, ByVal userState As Object)
        ' Storing the delegate in a field, rather than creating one per call, keeps one callback
        ' object per operation for the life of the proxy.
        If (Me.SetPromotionRulesOperationCompleted Is Nothing) Then
            Me.SetPromotionRulesOperationCompleted = AddressOf Me.OnSetPromotionRulesOperationCompleted
        End If
        ' Errors from the remote call are not thrown here. They arrive later through the Error
        ' property of the completion args.
        Me.InvokeAsync("SetPromotionRules", New Object() {SetPromotionRulesRequest}, Me.SetPromotionRulesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once for each SetPromotionRulesAsync call that reaches completion.
    ''' </summary>
    Private Sub OnSetPromotionRulesOperationCompleted(ByVal arg As Object)
        ' Reading the backing field directly is how Visual Basic code tests whether an event has
        ' any handlers.
        If (Not (Me.SetPromotionRulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args keep UserState from the original call, so concurrent
            ' SetPromotionRules calls can be told apart if callers passed distinct state objects.
            RaiseEvent SetPromotionRulesCompleted(Me, New SetPromotionRulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function SetReturnURL(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal SetReturnURLRequest As SetReturnURLRequestType) As <System.Xml.Serialization.XmlElementAttribute("SetReturnURLResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> SetReturnURLResponseType
        ' The attribute order above differs from some neighbouring operations, but order has no
        ' effect; the binding, parameter style and header settings are the same.
        Dim results() As Object = Me.Invoke("SetReturnURL", New Object() {SetReturnURLRequest})
        ' Index 0 is the only slot, because the single request is passed ByVal and there are no
        ' ByRef values to return.
        Return CType(results(0), SetReturnURLResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub SetReturnURLAsync(ByVal SetReturnURLRequest As SetReturnURLRequestType)
        ' Delegates to the state-taking overload with Nothing.
        Me.SetReturnURLAsync(SetReturnURLRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetReturnURLAsync(ByVal SetReturnURLRequest As SetReturnURLRequestType, ByVal userState As Object)
        ' When two threads make their first call at the same moment, both may assign the field;
        ' each assignment points to the same handler, so either result routes completions
        ' correctly.
        If (Me.SetReturnURLOperationCompleted Is Nothing) Then
            Me.SetReturnURLOperationCompleted = AddressOf Me.OnSetReturnURLOperationCompleted
        End If
        ' The request array has one element, mirroring the single parameter that the synchronous
        ' form passes to Invoke.
        Me.InvokeAsync("SetReturnURL", New Object() {SetReturnURLRequest}, Me.SetReturnURLOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Bridges the untyped framework callback to the SetReturnURLCompleted event.
    ''' </summary>
    Private Sub OnSetReturnURLOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is attached, as the other completion handlers do.
        If (Not (Me.SetReturnURLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged; interpreting them is
            ' left to the typed args class and its handlers.
            RaiseEvent SetReturnURLCompleted(Me, New SetReturnURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function SetStore(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal SetStoreRequest As SetStoreRequestType) As <System.Xml.Serialization.XmlElementAttribute("SetStoreResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> SetStoreResponseType
        ' The operation name string is the key Invoke uses, so renaming this method without
        ' changing the string, or the reverse, breaks the call at run time.
        Dim results() As Object = Me.Invoke("SetStore", New Object() {SetStoreRequest})
        ' The cast is exact: the value is the SetStoreResponseType instance that the serializer
        ' built from the reply body.
        Return CType(results(0), SetStoreResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub SetStoreAsync(ByVal SetStoreRequest As SetStoreRequestType)
        ' Using this overload leaves UserState Nothing in the SetStoreCompleted args.
        Me.SetStoreAsync(SetStoreRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetStoreAsync(ByVal SetStoreRequest As SetStoreRequestType, ByVal userState As Object)
        ' Lazy set-up means a proxy that never calls SetStoreAsync never allocates this delegate.
        If (Me.SetStoreOperationCompleted Is Nothing) Then
            Me.SetStoreOperationCompleted = AddressOf Me.OnSetStoreOperationCompleted
        End If
        ' The caller regains control right away; the SetStoreCompleted event reports the outcome
        ' later.
        Me.InvokeAsync("SetStore", New Object() {SetStoreRequest}, Me.SetStoreOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Private so that only the framework callback, through the stored delegate, reaches it.
    ''' </summary>
    Private Sub OnSetStoreOperationCompleted(ByVal arg As Object)
        ' With no subscribers, the completion is dropped and no args object is created.
        If (Not (Me.SetStoreCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The cast-to-typed conversion happens here once, so handlers receive
            ' SetStoreCompletedEventArgs and never see the framework's generic args.
            RaiseEvent SetStoreCompleted(Me, New SetStoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetStoreCategories(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal SetStoreCategoriesRequest As SetStoreCategoriesRequestType) As <System.Xml.Serialization.XmlElementAttribute("SetStoreCategoriesResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> SetStoreCategoriesResponseType
        ' The category request is serialized in full as the SOAP body; no fields are checked or
        ' filled in before it is sent.
        Dim results() As Object = Me.Invoke("SetStoreCategories", New Object() {SetStoreCategoriesRequest})
        ' Returns the server's response object to the caller unchanged.
        Return CType(results(0), SetStoreCategoriesResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub SetStoreCategoriesAsync(ByVal SetStoreCategoriesRequest As SetStoreCategoriesRequestType)
        ' Equivalent to calling the two-argument overload with Nothing as state.
        Me.SetStoreCategoriesAsync(SetStoreCategoriesRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetStoreCategoriesAsync(ByVal SetStoreCategoriesRequest As SetStoreCategoriesRequestType, ByVal userState As Object)
        ' The first asynchronous category call creates the callback; all later ones reuse it.
        If (Me.SetStoreCategoriesOperationCompleted Is Nothing) Then
            Me.SetStoreCategoriesOperationCompleted = AddressOf Me.OnSetStoreCategoriesOperationCompleted
        End If
        ' The operation name must match the one used by the blocking SetStoreCategories so that
        ' both forms send the same SOAP operation.
        Me.InvokeAsync("SetStoreCategories", New Object() {SetStoreCategoriesRequest}, Me.SetStoreCategoriesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Invoked once per completed SetStoreCategoriesAsync call.
    ''' </summary>
    Private Sub OnSetStoreCategoriesOperationCompleted(ByVal arg As Object)
        ' The handler check prevents building args when no code listens for
        ' SetStoreCategoriesCompleted.
        If (Not (Me.SetStoreCategoriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is passed through, so handlers can tell a cancelled call apart from one
            ' that failed with an Error.
            RaiseEvent SetStoreCategoriesCompleted(Me, New SetStoreCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function SetStoreCustomPage(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal SetStoreCustomPageRequest As SetStoreCustomPageRequestType) As <System.Xml.Serialization.XmlElementAttribute("SetStoreCustomPageResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> SetStoreCustomPageResponseType
        ' Blocks the calling thread for the whole round trip; use SetStoreCustomPageAsync to keep
        ' a UI thread responsive.
        Dim results() As Object = Me.Invoke("SetStoreCustomPage", New Object() {SetStoreCustomPageRequest})
        ' Returns the one element that Invoke produced for this single-parameter, bare-style call.
        Return CType(results(0), SetStoreCustomPageResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub SetStoreCustomPageAsync(ByVal SetStoreCustomPageRequest As SetStoreCustomPageRequestType)
        ' Sends the call with no correlation state.
        Me.SetStoreCustomPageAsync(SetStoreCustomPageRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetStoreCustomPageAsync(ByVal SetStoreCustomPageRequest As SetStoreCustomPageRequestType, ByVal userState As Object)
        ' Checks the field first so the delegate is built only once per proxy instance.
        If (Me.SetStoreCustomPageOperationCompleted Is Nothing) Then
            Me.SetStoreCustomPageOperationCompleted = AddressOf Me.OnSetStoreCustomPageOperationCompleted
        End If
        ' The completion delegate passed here is the one stored just above, never a fresh one.
        Me.InvokeAsync("SetStoreCustomPage", New Object() {SetStoreCustomPageRequest}, Me.SetStoreCustomPageOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the completion into the typed SetStoreCustomPageCompleted event.
    ''' </summary>
    Private Sub OnSetStoreCustomPageOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing field, which is Nothing when no handler is attached.
        If (Not (Me.SetStoreCustomPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the same results array that Invoke returns in the blocking form,
            ' so both paths expose the same response object.
            RaiseEvent SetStoreCustomPageCompleted(Me, New SetStoreCustomPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function SetStorePreferences(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal SetStorePreferencesRequest As SetStorePreferencesRequestType) As <System.Xml.Serialization.XmlElementAttribute("SetStorePreferencesResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> SetStorePreferencesResponseType
        ' The preferences request is sent with the shared RequesterCredentials header, so that
        ' header must be set on this proxy before the call.
        Dim results() As Object = Me.Invoke("SetStorePreferences", New Object() {SetStorePreferencesRequest})
        ' Index 0 holds the response element named SetStorePreferencesResponse in the return
        ' attribute.
        Return CType(results(0), SetStorePreferencesResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub SetStorePreferencesAsync(ByVal SetStorePreferencesRequest As SetStorePreferencesRequestType)
        ' Forwards to the full overload with Nothing state.
        Me.SetStorePreferencesAsync(SetStorePreferencesRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetStorePreferencesAsync(ByVal SetStorePreferencesRequest As SetStorePreferencesRequestType, ByVal userState As Object)
        ' Follows the same create-once rule as the other operations' delegate fields.
        If (Me.SetStorePreferencesOperationCompleted Is Nothing) Then
            Me.SetStorePreferencesOperationCompleted = AddressOf Me.OnSetStorePreferencesOperationCompleted
        End If
        ' Starts the request without waiting for it; the outcome is reported through
        ' SetStorePreferencesCompleted.
        Me.InvokeAsync("SetStorePreferences", New Object() {SetStorePreferencesRequest}, Me.SetStorePreferencesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Handles every finished SetStorePreferencesAsync call, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub OnSetStorePreferencesOperationCompleted(ByVal arg As Object)
        ' When no code is subscribed, the completion is ignored.
        If (Not (Me.SetStorePreferencesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is passed through, not thrown, so handlers see failures only by inspecting the
            ' args.
            RaiseEvent SetStorePreferencesCompleted(Me, New SetStorePreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function SetTaxTable(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal SetTaxTableRequest As SetTaxTableRequestType) As <System.Xml.Serialization.XmlElementAttribute("SetTaxTableResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> SetTaxTableResponseType
        ' The tax table request is sent whole as the SOAP body, and the caller is blocked until
        ' the service replies.
        Dim results() As Object = Me.Invoke("SetTaxTable", New Object() {SetTaxTableRequest})
        ' Exactly one response object comes back for this call; its cast is safe only because the
        ' serializer built it from the declared return type.
        Return CType(results(0), SetTaxTableResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub SetTaxTableAsync(ByVal SetTaxTableRequest As SetTaxTableRequestType)
        ' The one-argument form leaves UserState Nothing.
        Me.SetTaxTableAsync(SetTaxTableRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetTaxTableAsync(ByVal SetTaxTableRequest As SetTaxTableRequestType, ByVal userState As Object)
        ' The delegate field is written only when it is still empty.
        If (Me.SetTaxTableOperationCompleted Is Nothing) Then
            Me.SetTaxTableOperationCompleted = AddressOf Me.OnSetTaxTableOperationCompleted
        End If
        ' The request array and operation name match the blocking SetTaxTable, so both forms
        ' produce the same SOAP message.
        Me.InvokeAsync("SetTaxTable", New Object() {SetTaxTableRequest}, Me.SetTaxTableOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Relays the completion of SetTaxTableAsync to subscribers.
    ''' </summary>
    Private Sub OnSetTaxTableOperationCompleted(ByVal arg As Object)
        ' No handler attached means no args are built and nothing is raised.
        If (Not (Me.SetTaxTableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The original caller state comes back as UserState, for matching results to requests.
            RaiseEvent SetTaxTableCompleted(Me, New SetTaxTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetUserNotes(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal SetUserNotesRequest As SetUserNotesRequestType) As <System.Xml.Serialization.XmlElementAttribute("SetUserNotesResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> SetUserNotesResponseType
        ' The parameter and return attributes place the request and response in the
        ' eBLBaseComponents namespace; a namespace mismatch would make the response fail to
        ' deserialize.
        Dim results() As Object = Me.Invoke("SetUserNotes", New Object() {SetUserNotesRequest})
        ' Returns the deserialized SetUserNotesResponse element.
        Return CType(results(0), SetUserNotesResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub SetUserNotesAsync(ByVal SetUserNotesRequest As SetUserNotesRequestType)
        ' Uses Nothing as state, so concurrent note updates started this way share the same
        ' UserState.
        Me.SetUserNotesAsync(SetUserNotesRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetUserNotesAsync(ByVal SetUserNotesRequest As SetUserNotesRequestType, ByVal userState As Object)
        ' Creates the completion delegate on the first asynchronous call only.
        If (Me.SetUserNotesOperationCompleted Is Nothing) Then
            Me.SetUserNotesOperationCompleted = AddressOf Me.OnSetUserNotesOperationCompleted
        End If
        ' Queues the call and returns; completion arrives later through the stored delegate.
        Me.InvokeAsync("SetUserNotes", New Object() {SetUserNotesRequest}, Me.SetUserNotesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' The framework calls this when SetUserNotesAsync finishes.
    ''' </summary>
    Private Sub OnSetUserNotesOperationCompleted(ByVal arg As Object)
        ' Does nothing unless SetUserNotesCompleted has a handler.
        If (Not (Me.SetUserNotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps Results, Error, Cancelled and UserState into the typed SetUserNotes event
            ' args.
            RaiseEvent SetUserNotesCompleted(Me, New SetUserNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetUserPreferences(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal SetUserPreferencesRequest As SetUserPreferencesRequestType) As <System.Xml.Serialization.XmlElementAttribute("SetUserPreferencesResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> SetUserPreferencesResponseType
        ' Sends the preference update with the InOut credentials header and waits for the reply.
        Dim results() As Object = Me.Invoke("SetUserPreferences", New Object() {SetUserPreferencesRequest})
        ' The single result slot holds the response; there are no out values for this operation.
        Return CType(results(0), SetUserPreferencesResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub SetUserPreferencesAsync(ByVal SetUserPreferencesRequest As SetUserPreferencesRequestType)
        ' Convenience overload that supplies no caller state.
        Me.SetUserPreferencesAsync(SetUserPreferencesRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetUserPreferencesAsync(ByVal SetUserPreferencesRequest As SetUserPreferencesRequestType, ByVal userState As Object)
        ' The field is written once and reused, so every asynchronous call of this operation
        ' routes through the same handler.
        If (Me.SetUserPreferencesOperationCompleted Is Nothing) Then
            Me.SetUserPreferencesOperationCompleted = AddressOf Me.OnSetUserPreferencesOperationCompleted
        End If
        ' The call is started here; its result is reported later by SetUserPreferencesCompleted.
        Me.InvokeAsync("SetUserPreferences", New Object() {SetUserPreferencesRequest}, Me.SetUserPreferencesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the generic completion callback into the typed preferences event.
    ''' </summary>
    Private Sub OnSetUserPreferencesOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler listens.
        If (Not (Me.SetUserPreferencesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Error and Cancelled through so handlers can tell failure, cancellation and
            ' success apart.
            RaiseEvent SetUserPreferencesCompleted(Me, New SetUserPreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function ValidateChallengeInput(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal ValidateChallengeInputRequest As ValidateChallengeInputRequestType) As <System.Xml.Serialization.XmlElementAttribute("ValidateChallengeInputResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> ValidateChallengeInputResponseType
        ' The challenge input is sent in the request body, and any service-side rejection comes
        ' back in the response object or as a SOAP fault thrown here.
        Dim results() As Object = Me.Invoke("ValidateChallengeInput", New Object() {ValidateChallengeInputRequest})
        ' Index 0 is the ValidateChallengeInputResponse element built from the reply.
        Return CType(results(0), ValidateChallengeInputResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub ValidateChallengeInputAsync(ByVal ValidateChallengeInputRequest As ValidateChallengeInputRequestType)
        ' Starts validation with no caller state attached.
        Me.ValidateChallengeInputAsync(ValidateChallengeInputRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ValidateChallengeInputAsync(ByVal ValidateChallengeInputRequest As ValidateChallengeInputRequestType, ByVal userState As Object)
        ' Builds the callback delegate only on first use.
        If (Me.ValidateChallengeInputOperationCompleted Is Nothing) Then
            Me.ValidateChallengeInputOperationCompleted = AddressOf Me.OnValidateChallengeInputOperationCompleted
        End If
        ' Queues the validation and returns before the service answers.
        Me.InvokeAsync("ValidateChallengeInput", New Object() {ValidateChallengeInputRequest}, Me.ValidateChallengeInputOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Delivers the validation outcome to subscribers of ValidateChallengeInputCompleted.
    ''' </summary>
    Private Sub OnValidateChallengeInputOperationCompleted(ByVal arg As Object)
        ' Only raises the event when a handler is attached.
        If (Not (Me.ValidateChallengeInputCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the same response object that the blocking form would return,
            ' or the Error if the call failed.
            RaiseEvent ValidateChallengeInputCompleted(Me, New ValidateChallengeInputCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ValidateTestUserRegistration(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal ValidateTestUserRegistrationRequest As ValidateTestUserRegistrationRequestType) As <System.Xml.Serialization.XmlElementAttribute("ValidateTestUserRegistrationResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> ValidateTestUserRegistrationResponseType
        ' Like the other blocking calls, this waits for the service and throws on a fault or
        ' transport failure.
        Dim results() As Object = Me.Invoke("ValidateTestUserRegistration", New Object() {ValidateTestUserRegistrationRequest})
        ' Returns the single deserialized response element for the test-user validation.
        Return CType(results(0), ValidateTestUserRegistrationResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub ValidateTestUserRegistrationAsync(ByVal ValidateTestUserRegistrationRequest As ValidateTestUserRegistrationRequestType)
        ' Forwards to the two-argument overload with Nothing as userState, so the completion event
        ' reports no caller state for calls started here.
        Me.ValidateTestUserRegistrationAsync(ValidateTestUserRegistrationRequest, Nothing)
    End Sub

End Class
