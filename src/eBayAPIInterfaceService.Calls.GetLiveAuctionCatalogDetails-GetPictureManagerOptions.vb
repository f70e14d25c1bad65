' Wraps a set of remote SOAP operations so that callers can run each one either blocking or in the
' background. For each operation, a synchronous function hands the request object to the base
' class Invoke and casts the first returned element to the response type. A pair of Async
' overloads starts the same call through InvokeAsync and stores a callback delegate in a
' per-operation field the first time it is needed. A private completion handler then turns the
' base class's InvokeCompletedEventArgs into an operation-specific completed event. Every
' operation carries the RequesterCredentials SOAP header in both directions, so whatever the proxy
' holds in that member is sent and may be replaced from the reply. The operation name string
' passed to Invoke or InvokeAsync must match the attributed function's name, because the base
' class finds the serialization metadata by that name.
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
    ''' Runs when a background GetLiveAuctionCatalogDetails request finishes, whether it succeeded,
    ''' failed or was cancelled; the base class delivers the outcome typed only as Object.
    ''' </summary>
    Private Sub OnGetLiveAuctionCatalogDetailsOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing while no handler is attached, so this test
        ' skips building event arguments that nobody would receive.
        If (Not (Me.GetLiveAuctionCatalogDetailsCompletedEvent) Is Nothing) Then
            ' Option Strict Off would permit this narrowing implicitly, but the explicit CType
            ' still checks the runtime type and throws InvalidCastException for any other object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler sees a
            ' failed call through Error rather than as a thrown exception, and can match the reply
            ' to its request through the state it passed in.
            RaiseEvent GetLiveAuctionCatalogDetailsCompleted(Me, New GetLiveAuctionCatalogDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The header attribute makes the proxy write the RequesterCredentials member into the outgoing
    ''' SOAP header and read that header back from the reply; Bare style makes the request object
    ''' itself the body element with no wrapper named after the method, and the empty action string
    ''' sends an empty SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetMemberMessages( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetMemberMessagesRequest As GetMemberMessagesRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetMemberMessagesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetMemberMessagesResponseType
        ' Blocks until the reply arrives; the string must equal this function's name, since Invoke
        ' looks up the attributes above by it, and a SOAP fault comes back as a SoapException
        ' instead of a result.
        Dim results() As Object = Me.Invoke("GetMemberMessages", New Object() {GetMemberMessagesRequest})
        ' With one Bare return value the results array has length 1, so the response sits at index
        ' 0.
        Return CType(results(0),GetMemberMessagesResponseType)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as state, so overlapping calls made through this overload cannot be told
    ''' apart by UserState in the completed event.
    ''' </summary>
    Public Overloads Sub GetMemberMessagesAsync(ByVal GetMemberMessagesRequest As GetMemberMessagesRequestType)
        Me.GetMemberMessagesAsync(GetMemberMessagesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetMemberMessagesAsync(ByVal GetMemberMessagesRequest As GetMemberMessagesRequestType, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and then kept in the field, so
        ' later calls reuse that instance instead of allocating a new one.
        If (Me.GetMemberMessagesOperationCompleted Is Nothing) Then
            Me.GetMemberMessagesOperationCompleted = AddressOf Me.OnGetMemberMessagesOperationCompleted
        End If
        ' Returns at once; the base class sends the request in the background and later posts the
        ' callback through the synchronization context captured here, so in a Windows Forms app
        ' the event is raised on the calling UI thread.
        Me.InvokeAsync("GetMemberMessages", New Object() {GetMemberMessagesRequest}, Me.GetMemberMessagesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The Nothing test and the RaiseEvent are separate steps; if the last handler is removed
    ''' between them, RaiseEvent simply does nothing, because it checks the backing field itself.
    ''' </summary>
    Private Sub OnGetMemberMessagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMemberMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMemberMessagesCompleted(Me, New GetMemberMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' These two attributes appear in the opposite order from the neighbouring functions; attribute
    ''' order carries no meaning, so this call is serialized exactly like them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetMyMessages( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetMyMessagesRequest As GetMyMessagesRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetMyMessagesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetMyMessagesResponseType
        ' The array holds one element because Bare style maps the single request object to the
        ' whole SOAP body; any added parameter would need its own slot in parameter-list order.
        Dim results() As Object = Me.Invoke("GetMyMessages", New Object() {GetMyMessagesRequest})
        ' CType converts no data here; it only checks that the deserialized object is a
        ' GetMyMessagesResponseType and returns the same reference.
        Return CType(results(0),GetMyMessagesResponseType)
    End Function
    
    Public Overloads Sub GetMyMessagesAsync(ByVal GetMyMessagesRequest As GetMyMessagesRequestType)
        ' Forwards to the two-argument overload so that both entry points share the callback setup
        ' and the single InvokeAsync call.
        Me.GetMyMessagesAsync(GetMyMessagesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetMyMessagesAsync(ByVal GetMyMessagesRequest As GetMyMessagesRequestType, ByVal userState As Object)
        If (Me.GetMyMessagesOperationCompleted Is Nothing) Then
            Me.GetMyMessagesOperationCompleted = AddressOf Me.OnGetMyMessagesOperationCompleted
        End If
        ' The stored field is passed rather than a new delegate, so completion is reported through
        ' the handler just below.
        Me.InvokeAsync("GetMyMessages", New Object() {GetMyMessagesRequest}, Me.GetMyMessagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMyMessagesOperationCompleted(ByVal arg As Object)
        ' If nobody subscribed before the reply arrived, the outcome, including any error, is
        ' dropped without trace.
        If (Not (Me.GetMyMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMyMessagesCompleted(Me, New GetMyMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like the other synchronous functions, this one waits for the full network round trip, so
    ''' calling it on a UI thread freezes the interface until the reply or the proxy's Timeout; the
    ''' Async overloads below avoid that.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetMyeBay( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetMyeBayRequest As GetMyeBayRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetMyeBayResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetMyeBayResponseType
        ' If the transport fails or the service answers with a fault, Invoke throws and nothing is
        ' returned, so callers must catch exceptions around this function rather than inspect the
        ' result for errors.
        Dim results() As Object = Me.Invoke("GetMyeBay", New Object() {GetMyeBayRequest})
        Return CType(results(0),GetMyeBayResponseType)
    End Function
    
    ''' <summary>
    ''' Calls made through this overload report Nothing as UserState in the completed event.
    ''' </summary>
    Public Overloads Sub GetMyeBayAsync(ByVal GetMyeBayRequest As GetMyeBayRequestType)
        Me.GetMyeBayAsync(GetMyeBayRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetMyeBayAsync(ByVal GetMyeBayRequest As GetMyeBayRequestType, ByVal userState As Object)
        If (Me.GetMyeBayOperationCompleted Is Nothing) Then
            Me.GetMyeBayOperationCompleted = AddressOf Me.OnGetMyeBayOperationCompleted
        End If
        ' The base class keeps userState for the life of the request and hands it back unchanged,
        ' which lets one handler serve several overlapping GetMyeBay calls.
        Me.InvokeAsync("GetMyeBay", New Object() {GetMyeBayRequest}, Me.GetMyeBayOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMyeBayOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMyeBayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is the base class flag set when CancelAsync stopped the call by its user
            ' state, and Error holds the exception from a failed call, so handlers need to check
            ' both.
            RaiseEvent GetMyeBayCompleted(Me, New GetMyeBayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlElement name on the return value, GetMyeBayBuyingResponse, is what matches the reply
    ''' body element to GetMyeBayBuyingResponseType during deserialization; changing it breaks that
    ''' match.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetMyeBayBuying( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetMyeBayBuyingRequest As GetMyeBayBuyingRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetMyeBayBuyingResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetMyeBayBuyingResponseType
        Dim results() As Object = Me.Invoke("GetMyeBayBuying", New Object() {GetMyeBayBuyingRequest})
        Return CType(results(0),GetMyeBayBuyingResponseType)
    End Function
    
    Public Overloads Sub GetMyeBayBuyingAsync(ByVal GetMyeBayBuyingRequest As GetMyeBayBuyingRequestType)
        Me.GetMyeBayBuyingAsync(GetMyeBayBuyingRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetMyeBayBuyingAsync(ByVal GetMyeBayBuyingRequest As GetMyeBayBuyingRequestType, ByVal userState As Object)
        If (Me.GetMyeBayBuyingOperationCompleted Is Nothing) Then
            Me.GetMyeBayBuyingOperationCompleted = AddressOf Me.OnGetMyeBayBuyingOperationCompleted
        End If
        ' Unlike the synchronous function, failures here are not thrown to the caller; they reach
        ' OnGetMyeBayBuyingOperationCompleted inside the completion arguments.
        Me.InvokeAsync("GetMyeBayBuying", New Object() {GetMyeBayBuyingRequest}, Me.GetMyeBayBuyingOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMyeBayBuyingOperationCompleted(ByVal arg As Object)
        ' The backing field can be read directly only inside the declaring class, which is why the
        ' subscriber check lives here.
        If (Not (Me.GetMyeBayBuyingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMyeBayBuyingCompleted(Me, New GetMyeBayBuyingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reply's RequesterCredentials header, when present, is read back into the proxy member
    ''' that the next call of any operation sends.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetMyeBayReminders( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetMyeBayRemindersRequest As GetMyeBayRemindersRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetMyeBayRemindersResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetMyeBayRemindersResponseType
        Dim results() As Object = Me.Invoke("GetMyeBayReminders", New Object() {GetMyeBayRemindersRequest})
        Return CType(results(0),GetMyeBayRemindersResponseType)
    End Function
    
    Public Overloads Sub GetMyeBayRemindersAsync(ByVal GetMyeBayRemindersRequest As GetMyeBayRemindersRequestType)
        Me.GetMyeBayRemindersAsync(GetMyeBayRemindersRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetMyeBayRemindersAsync(ByVal GetMyeBayRemindersRequest As GetMyeBayRemindersRequestType, ByVal userState As Object)
        If (Me.GetMyeBayRemindersOperationCompleted Is Nothing) Then
            Me.GetMyeBayRemindersOperationCompleted = AddressOf Me.OnGetMyeBayRemindersOperationCompleted
        End If
        ' Several GetMyeBayReminders calls can be outstanding at once; each gets its own
        ' completion notice, told apart only by userState.
        Me.InvokeAsync("GetMyeBayReminders", New Object() {GetMyeBayRemindersRequest}, Me.GetMyeBayRemindersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMyeBayRemindersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMyeBayRemindersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new arguments object is built for each completion, so a handler can keep it after
            ' returning without it being reused.
            RaiseEvent GetMyeBayRemindersCompleted(Me, New GetMyeBayRemindersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Bare style makes the GetMyeBaySellingRequestType instance itself the body element in the
    ''' urn:ebay:apis:eBLBaseComponents namespace; editing that namespace changes the element that
    ''' goes over the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetMyeBaySelling( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetMyeBaySellingRequest As GetMyeBaySellingRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetMyeBaySellingResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetMyeBaySellingResponseType
        ' A timeout or network error surfaces from Invoke as a WebException, while a fault
        ' returned by the service surfaces as a SoapException.
        Dim results() As Object = Me.Invoke("GetMyeBaySelling", New Object() {GetMyeBaySellingRequest})
        Return CType(results(0),GetMyeBaySellingResponseType)
    End Function
    
    Public Overloads Sub GetMyeBaySellingAsync(ByVal GetMyeBaySellingRequest As GetMyeBaySellingRequestType)
        Me.GetMyeBaySellingAsync(GetMyeBaySellingRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetMyeBaySellingAsync(ByVal GetMyeBaySellingRequest As GetMyeBaySellingRequestType, ByVal userState As Object)
        If (Me.GetMyeBaySellingOperationCompleted Is Nothing) Then
            Me.GetMyeBaySellingOperationCompleted = AddressOf Me.OnGetMyeBaySellingOperationCompleted
        End If
        ' The method name string drives the metadata lookup just as on the synchronous path, so
        ' renaming GetMyeBaySelling means updating both strings.
        Me.InvokeAsync("GetMyeBaySelling", New Object() {GetMyeBaySellingRequest}, Me.GetMyeBaySellingOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMyeBaySellingOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMyeBaySellingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMyeBaySellingCompleted(Me, New GetMyeBaySellingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A Nothing request is not rejected here; it goes straight to Invoke, and the base class
    ''' decides how to serialize it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetNotificationPreferences( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetNotificationPreferencesRequest As GetNotificationPreferencesRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetNotificationPreferencesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetNotificationPreferencesResponseType
        Dim results() As Object = Me.Invoke("GetNotificationPreferences", New Object() {GetNotificationPreferencesRequest})
        Return CType(results(0),GetNotificationPreferencesResponseType)
    End Function
    
    Public Overloads Sub GetNotificationPreferencesAsync(ByVal GetNotificationPreferencesRequest As GetNotificationPreferencesRequestType)
        Me.GetNotificationPreferencesAsync(GetNotificationPreferencesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetNotificationPreferencesAsync(ByVal GetNotificationPreferencesRequest As GetNotificationPreferencesRequestType, ByVal userState As Object)
        If (Me.GetNotificationPreferencesOperationCompleted Is Nothing) Then
            Me.GetNotificationPreferencesOperationCompleted = AddressOf Me.OnGetNotificationPreferencesOperationCompleted
        End If
        Me.InvokeAsync("GetNotificationPreferences", New Object() {GetNotificationPreferencesRequest}, Me.GetNotificationPreferencesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNotificationPreferencesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetNotificationPreferencesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetNotificationPreferencesCompleted(Me, New GetNotificationPreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' All request options travel inside GetNotificationsUsageRequestType, so adding an option
    ''' means changing that type, not this signature.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetNotificationsUsage( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetNotificationsUsageRequest As GetNotificationsUsageRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetNotificationsUsageResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetNotificationsUsageResponseType
        Dim results() As Object = Me.Invoke("GetNotificationsUsage", New Object() {GetNotificationsUsageRequest})
        Return CType(results(0),GetNotificationsUsageResponseType)
    End Function
    
    Public Overloads Sub GetNotificationsUsageAsync(ByVal GetNotificationsUsageRequest As GetNotificationsUsageRequestType)
        Me.GetNotificationsUsageAsync(GetNotificationsUsageRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetNotificationsUsageAsync(ByVal GetNotificationsUsageRequest As GetNotificationsUsageRequestType, ByVal userState As Object)
        If (Me.GetNotificationsUsageOperationCompleted Is Nothing) Then
            Me.GetNotificationsUsageOperationCompleted = AddressOf Me.OnGetNotificationsUsageOperationCompleted
        End If
        ' On a thread with no synchronization context, such as in a console app, the completed
        ' event is raised on a thread-pool thread instead.
        Me.InvokeAsync("GetNotificationsUsage", New Object() {GetNotificationsUsageRequest}, Me.GetNotificationsUsageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNotificationsUsageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetNotificationsUsageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetNotificationsUsageCompleted(Me, New GetNotificationsUsageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The synchronous and asynchronous paths share these attributes, since InvokeAsync looks up
    ''' the same metadata by the name GetOrderTransactions.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetOrderTransactions( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetOrderTransactionsRequest As GetOrderTransactionsRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetOrderTransactionsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetOrderTransactionsResponseType
        Dim results() As Object = Me.Invoke("GetOrderTransactions", New Object() {GetOrderTransactionsRequest})
        Return CType(results(0),GetOrderTransactionsResponseType)
    End Function
    
    Public Overloads Sub GetOrderTransactionsAsync(ByVal GetOrderTransactionsRequest As GetOrderTransactionsRequestType)
        Me.GetOrderTransactionsAsync(GetOrderTransactionsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetOrderTransactionsAsync(ByVal GetOrderTransactionsRequest As GetOrderTransactionsRequestType, ByVal userState As Object)
        If (Me.GetOrderTransactionsOperationCompleted Is Nothing) Then
            Me.GetOrderTransactionsOperationCompleted = AddressOf Me.OnGetOrderTransactionsOperationCompleted
        End If
        ' This overload is the only point where the request enters the asynchronous pipeline; the
        ' single-argument overload above routes through it.
        Me.InvokeAsync("GetOrderTransactions", New Object() {GetOrderTransactionsRequest}, Me.GetOrderTransactionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOrderTransactionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOrderTransactionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOrderTransactionsCompleted(Me, New GetOrderTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetOrders( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetOrdersRequest As GetOrdersRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetOrdersResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetOrdersResponseType
        ' Invoke returns only after the whole reply has been read and deserialized, so the
        ' complete response object is in memory before this line finishes.
        Dim results() As Object = Me.Invoke("GetOrders", New Object() {GetOrdersRequest})
        Return CType(results(0),GetOrdersResponseType)
    End Function
    
    Public Overloads Sub GetOrdersAsync(ByVal GetOrdersRequest As GetOrdersRequestType)
        Me.GetOrdersAsync(GetOrdersRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetOrdersAsync(ByVal GetOrdersRequest As GetOrdersRequestType, ByVal userState As Object)
        If (Me.GetOrdersOperationCompleted Is Nothing) Then
            Me.GetOrdersOperationCompleted = AddressOf Me.OnGetOrdersOperationCompleted
        End If
        Me.InvokeAsync("GetOrders", New Object() {GetOrdersRequest}, Me.GetOrdersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOrdersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOrdersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOrdersCompleted(Me, New GetOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Threads sharing one proxy also share the RequesterCredentials member, which each call sends
    ''' and which each reply may overwrite.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetPictureManagerDetails( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetPictureManagerDetailsRequest As GetPictureManagerDetailsRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetPictureManagerDetailsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetPictureManagerDetailsResponseType
        Dim results() As Object = Me.Invoke("GetPictureManagerDetails", New Object() {GetPictureManagerDetailsRequest})
        Return CType(results(0),GetPictureManagerDetailsResponseType)
    End Function
    
    Public Overloads Sub GetPictureManagerDetailsAsync(ByVal GetPictureManagerDetailsRequest As GetPictureManagerDetailsRequestType)
        Me.GetPictureManagerDetailsAsync(GetPictureManagerDetailsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetPictureManagerDetailsAsync(ByVal GetPictureManagerDetailsRequest As GetPictureManagerDetailsRequestType, ByVal userState As Object)
        If (Me.GetPictureManagerDetailsOperationCompleted Is Nothing) Then
            Me.GetPictureManagerDetailsOperationCompleted = AddressOf Me.OnGetPictureManagerDetailsOperationCompleted
        End If
        Me.InvokeAsync("GetPictureManagerDetails", New Object() {GetPictureManagerDetailsRequest}, Me.GetPictureManagerDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPictureManagerDetailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPictureManagerDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPictureManagerDetailsCompleted(Me, New GetPictureManagerDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This call gets its SOAPAction, binding style and header behaviour only from these
    ''' attributes, so a new operation copied from this pattern needs both attributes as well.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetPictureManagerOptions( _
                <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetPictureManagerOptionsRequest As GetPictureManagerOptionsRequestType)  _
                As <System.Xml.Serialization.XmlElementAttribute("GetPictureManagerOptionsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetPictureManagerOptionsResponseType
        ' The parameter type lets only a GetPictureManagerOptionsRequestType or Nothing into the
        ' array, since the compiler checks the argument at the call site.
        Dim results() As Object = Me.Invoke("GetPictureManagerOptions", New Object() {GetPictureManagerOptionsRequest})
        Return CType(results(0),GetPictureManagerOptionsResponseType)
    End Function
    
    Public Overloads Sub GetPictureManagerOptionsAsync(ByVal GetPictureManagerOptionsRequest As GetPictureManagerOptionsRequestType)
        Me.GetPictureManagerOptionsAsync(GetPictureManagerOptionsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetPictureManagerOptionsAsync(ByVal GetPictureManagerOptionsRequest As GetPictureManagerOptionsRequestType, ByVal userState As Object)
        If (Me.GetPictureManagerOptionsOperationCompleted Is Nothing) Then
            Me.GetPictureManagerOptionsOperationCompleted = AddressOf Me.OnGetPictureManagerOptionsOperationCompleted
        End If
        Me.InvokeAsync("GetPictureManagerOptions", New Object() {GetPictureManagerOptionsRequest}, Me.GetPictureManagerOptionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPictureManagerOptionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPictureManagerOptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' For a cancelled or failed call the Results array may hold no usable response; it is
            ' passed on untouched together with the Error and Cancelled values.
            RaiseEvent GetPictureManagerOptionsCompleted(Me, New GetPictureManagerOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
