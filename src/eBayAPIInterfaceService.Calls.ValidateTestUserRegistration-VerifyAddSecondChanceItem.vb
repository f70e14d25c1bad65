' Calls several eBay Trading operations, each in a blocking form and an event-based asynchronous
' form. A blocking function wraps its one request object in an array, passes it with the operation
' name to Invoke, and casts the first returned value to the matching response type. Its SoapHeader
' attribute sends the RequesterCredentials member with the request and reads it back from the
' response. Each one-argument async overload forwards to the overload with userState, which
' creates that operation's completion delegate once, keeps it in a field and hands it to
' InvokeAsync. When the call finishes, the matching On…OperationCompleted handler repackages the
' completion data into the operation's own event args and raises its Completed event.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class eBayAPIInterfaceService
    
    '''<remarks/>
    Public Overloads Sub ValidateTestUserRegistrationAsync(ByVal ValidateTestUserRegistrationRequest As ValidateTestUserRegistrationRequestType, ByVal userState As Object)
        ' The delegate is built on the first async call and kept in a field, so every later
        ' ValidateTestUserRegistration call reuses the same instance instead of allocating a new
        ' one.
        If (Me.ValidateTestUserRegistrationOperationCompleted Is Nothing) Then
            Me.ValidateTestUserRegistrationOperationCompleted = AddressOf Me.OnValidateTestUserRegistrationOperationCompleted
        End If
        ' userState comes back unchanged as UserState in the Completed event, which is how a
        ' caller with several calls in flight tells their completions apart.
        Me.InvokeAsync("ValidateTestUserRegistration", New Object() {ValidateTestUserRegistrationRequest}, Me.ValidateTestUserRegistrationOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidateTestUserRegistrationOperationCompleted(ByVal arg As Object)
        ' With no subscriber the handler returns at once, so the cast and the event args
        ' allocation are skipped. An async call made with no handler attached finishes silently.
        If (Not (Me.ValidateTestUserRegistrationCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes its completion data as a plain Object, so it is cast back to read
            ' Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded as they arrive, so this event is raised for failed
            ' and cancelled calls too, not only for successful ones.
            RaiseEvent ValidateTestUserRegistrationCompleted(Me, New ValidateTestUserRegistrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function VeROReportItems(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal VeROReportItemsRequest As VeROReportItemsRequestType) As <System.Xml.Serialization.XmlElementAttribute("VeROReportItemsResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> VeROReportItemsResponseType
        ' ParameterStyle Bare makes the request object the whole SOAP body, written as its element
        ' in the urn:ebay:apis:eBLBaseComponents namespace. Invoke returns the deserialised
        ' response values as an object array.
        Dim results() As Object = Me.Invoke("VeROReportItems", New Object() {VeROReportItemsRequest})
        ' A Bare response body carries a single element, so index 0 holds the
        ' VeROReportItemsResponse deserialised to its type.
        Return CType(results(0),VeROReportItemsResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VeROReportItemsAsync(ByVal VeROReportItemsRequest As VeROReportItemsRequestType)
        ' Passing Nothing as userState means completions started through this overload carry no
        ' UserState to tell them apart.
        Me.VeROReportItemsAsync(VeROReportItemsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VeROReportItemsAsync(ByVal VeROReportItemsRequest As VeROReportItemsRequestType, ByVal userState As Object)
        If (Me.VeROReportItemsOperationCompleted Is Nothing) Then
            Me.VeROReportItemsOperationCompleted = AddressOf Me.OnVeROReportItemsOperationCompleted
        End If
        Me.InvokeAsync("VeROReportItems", New Object() {VeROReportItemsRequest}, Me.VeROReportItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OnVeROReportItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.VeROReportItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VeROReportItemsCompleted(Me, New VeROReportItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function VerifyAddItem(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal VerifyAddItemRequest As VerifyAddItemRequestType) As <System.Xml.Serialization.XmlElementAttribute("VerifyAddItemResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> VerifyAddItemResponseType
        ' This is the same round trip as VeROReportItems, with the VerifyAddItem request and
        ' response element names.
        Dim results() As Object = Me.Invoke("VerifyAddItem", New Object() {VerifyAddItemRequest})
        Return CType(results(0),VerifyAddItemResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyAddItemAsync(ByVal VerifyAddItemRequest As VerifyAddItemRequestType)
        Me.VerifyAddItemAsync(VerifyAddItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyAddItemAsync(ByVal VerifyAddItemRequest As VerifyAddItemRequestType, ByVal userState As Object)
        If (Me.VerifyAddItemOperationCompleted Is Nothing) Then
            Me.VerifyAddItemOperationCompleted = AddressOf Me.OnVerifyAddItemOperationCompleted
        End If
        Me.InvokeAsync("VerifyAddItem", New Object() {VerifyAddItemRequest}, Me.VerifyAddItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyAddItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyAddItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyAddItemCompleted(Me, New VerifyAddItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function VerifyAddSecondChanceItem(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> ByVal VerifyAddSecondChanceItemRequest As VerifyAddSecondChanceItemRequestType) As <System.Xml.Serialization.XmlElementAttribute("VerifyAddSecondChanceItemResponse", [Namespace]:="urn:ebay:apis:eBLBaseComponents")> VerifyAddSecondChanceItemResponseType
        Dim results() As Object = Me.Invoke("VerifyAddSecondChanceItem", New Object() {VerifyAddSecondChanceItemRequest})
        Return CType(results(0),VerifyAddSecondChanceItemResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyAddSecondChanceItemAsync(ByVal VerifyAddSecondChanceItemRequest As VerifyAddSecondChanceItemRequestType)
        Me.VerifyAddSecondChanceItemAsync(VerifyAddSecondChanceItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyAddSecondChanceItemAsync(ByVal VerifyAddSecondChanceItemRequest As VerifyAddSecondChanceItemRequestType, ByVal userState As Object)
        If (Me.VerifyAddSecondChanceItemOperationCompleted Is Nothing) Then
            Me.VerifyAddSecondChanceItemOperationCompleted = AddressOf Me.OnVerifyAddSecondChanceItemOperationCompleted
        End If
        Me.InvokeAsync("VerifyAddSecondChanceItem", New Object() {VerifyAddSecondChanceItemRequest}, Me.VerifyAddSecondChanceItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyAddSecondChanceItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyAddSecondChanceItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyAddSecondChanceItemCompleted(Me, New VerifyAddSecondChanceItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' A null URL returns False here rather than reaching the Uri constructor.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' A relative or malformed URL makes this constructor throw UriFormatException, which goes
        ' up to the caller instead of giving False.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class
