' Extends the eBay SOAP client with one group of members per remote operation. Each group has a
' blocking function that sends a request object through the base class's Invoke and casts the
' single returned object. It also has two async overloads that queue the same request through
' InvokeAsync and later raise a completion event. Per operation, two members carry the shared
' async state: a callback field created on first use, and the event's backing field, which the
' callback checks before raising. Every call sends the RequesterCredentials SOAP header and may
' read it back, so that member must be set before any call.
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
    Public Event SetStoreCustomPageCompleted As SetStoreCustomPageCompletedEventHandler
    
    '''<remarks/>
    Public Event SetStorePreferencesCompleted As SetStorePreferencesCompletedEventHandler
    
    '''<remarks/>
    Public Event SetTaxTableCompleted As SetTaxTableCompletedEventHandler
    
    '''<remarks/>
    Public Event SetUserNotesCompleted As SetUserNotesCompletedEventHandler
    
    '''<remarks/>
    Public Event SetUserPreferencesCompleted As SetUserPreferencesCompletedEventHandler
    
    '''<remarks/>
    Public Event ValidateChallengeInputCompleted As ValidateChallengeInputCompletedEventHandler
    
    '''<remarks/>
    Public Event ValidateTestUserRegistrationCompleted As ValidateTestUserRegistrationCompletedEventHandler
    
    '''<remarks/>
    Public Event VeROReportItemsCompleted As VeROReportItemsCompletedEventHandler
    
    '''<remarks/>
    Public Event VerifyAddItemCompleted As VerifyAddItemCompletedEventHandler
    
    '''<remarks/>
    Public Event VerifyAddSecondChanceItemCompleted As VerifyAddSecondChanceItemCompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AddDispute(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddDisputeRequest As AddDisputeRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddDisputeResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddDisputeResponseType
        ' Invoke uses this string to find the client method and read its SOAP attributes, so the
        ' string must match the function name exactly; renaming the function without changing the
        ' string breaks the call. With the Bare style, the request object is serialized directly
        ' as the body element in the urn:ebay:apis:eBLBaseComponents namespace, with no wrapper
        ' around it. A SOAP fault from the server is thrown here as a SoapException, before the
        ' cast runs.
        Dim results() As Object = Me.Invoke("AddDispute", New Object() {AddDisputeRequest})
        ' The reply has one body element, so the results array holds one object: the deserialized
        ' AddDisputeResponse element. Index 0 is therefore the whole reply, and CType throws
        ' InvalidCastException if it is not an AddDisputeResponseType.
        Return CType(results(0),AddDisputeResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddDisputeAsync(ByVal AddDisputeRequest As AddDisputeRequestType)
        ' Passing Nothing as userState makes the completion event's UserState Nothing, so callers
        ' of this overload cannot tell concurrent AddDispute calls apart by state.
        Me.AddDisputeAsync(AddDisputeRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddDisputeAsync(ByVal AddDisputeRequest As AddDisputeRequestType, ByVal userState As Object)
        ' The callback delegate is built on first use and kept in this field, so later calls from
        ' either overload reuse it instead of allocating a new one.
        If (Me.AddDisputeOperationCompleted Is Nothing) Then
            Me.AddDisputeOperationCompleted = AddressOf Me.OnAddDisputeOperationCompleted
        End If
        ' InvokeAsync returns at once and sends the request in the background. When the request
        ' finishes, it posts the cached callback through the synchronization context captured at
        ' this point, so a UI caller receives the completion on its own thread.
        Me.InvokeAsync("AddDispute", New Object() {AddDisputeRequest}, Me.AddDisputeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished AddDispute async call, whether it succeeded, failed or was
    ''' cancelled. It receives the base class's completion arguments typed as Object.
    ''' </summary>
    Private Sub OnAddDisputeOperationCompleted(ByVal arg As Object)
        ' AddDisputeCompletedEvent is the hidden backing field that Visual Basic creates for the
        ' AddDisputeCompleted event. It is Nothing while no handler is attached; in that case the
        ' finished call's result is dropped and nothing is raised.
        If (Not (Me.AddDisputeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. A server fault
            ' or a cancellation therefore reaches handlers through these arguments, not as an
            ' exception thrown at the AddDisputeAsync call.
            RaiseEvent AddDisputeCompleted(Me, New AddDisputeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AddDisputeResponse(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddDisputeResponseRequest As AddDisputeResponseRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddDisputeResponseResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddDisputeResponseResponseType
        ' The operation itself is named AddDisputeResponse, so its reply element is
        ' AddDisputeResponseResponse. AddDispute's reply element is AddDisputeResponse; the two
        ' names differ by one suffix and must not be swapped.
        Dim results() As Object = Me.Invoke("AddDisputeResponse", New Object() {AddDisputeResponseRequest})
        ' As in AddDispute, the single reply element is at index 0 and is cast to this operation's
        ' own response type.
        Return CType(results(0),AddDisputeResponseResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddDisputeResponseAsync(ByVal AddDisputeResponseRequest As AddDisputeResponseRequestType)
        Me.AddDisputeResponseAsync(AddDisputeResponseRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddDisputeResponseAsync(ByVal AddDisputeResponseRequest As AddDisputeResponseRequestType, ByVal userState As Object)
        ' Each operation has its own cached callback field. If two operations shared one field,
        ' AddDisputeResponse completions would run another operation's handler and raise the wrong
        ' event.
        If (Me.AddDisputeResponseOperationCompleted Is Nothing) Then
            Me.AddDisputeResponseOperationCompleted = AddressOf Me.OnAddDisputeResponseOperationCompleted
        End If
        ' The operation name passed here must match the one the blocking function uses, because
        ' both resolve the same client method by name.
        Me.InvokeAsync("AddDisputeResponse", New Object() {AddDisputeResponseRequest}, Me.AddDisputeResponseOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddDisputeResponseOperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, a finished AddDisputeResponse call is silently discarded,
        ' including any server error it carried.
        If (Not (Me.AddDisputeResponseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddDisputeResponseCompleted(Me, New AddDisputeResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AddItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddItemRequest As AddItemRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddItemResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddItemResponseType
        ' Like the other blocking calls, this holds the calling thread until the HTTP reply is
        ' read. If the base class's Timeout elapses first, a WebException is thrown.
        Dim results() As Object = Me.Invoke("AddItem", New Object() {AddItemRequest})
        Return CType(results(0),AddItemResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddItemAsync(ByVal AddItemRequest As AddItemRequestType)
        Me.AddItemAsync(AddItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddItemAsync(ByVal AddItemRequest As AddItemRequestType, ByVal userState As Object)
        ' The same first-use caching applies here; after the first AddItemAsync call, this branch
        ' never runs again for this client instance.
        If (Me.AddItemOperationCompleted Is Nothing) Then
            Me.AddItemOperationCompleted = AddressOf Me.OnAddItemOperationCompleted
        End If
        ' The request object is placed in a one-element array because the Bare style sends exactly
        ' one body part.
        Me.InvokeAsync("AddItem", New Object() {AddItemRequest}, Me.AddItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked on the thread to which the completion was posted. Any exception thrown by an
    ''' AddItemCompleted handler escapes from here, not from the original AddItemAsync call.
    ''' </summary>
    Private Sub OnAddItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The new event arguments wrap the base class's results array, so handlers see the
            ' same single deserialized reply that the blocking path returns at index 0.
            RaiseEvent AddItemCompleted(Me, New AddItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AddLiveAuctionItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddLiveAuctionItemRequest As AddLiveAuctionItemRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddLiveAuctionItemResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddLiveAuctionItemResponseType
        ' The blocking and async paths for AddLiveAuctionItem send the same request and header,
        ' differing only in how the reply is delivered.
        Dim results() As Object = Me.Invoke("AddLiveAuctionItem", New Object() {AddLiveAuctionItemRequest})
        Return CType(results(0),AddLiveAuctionItemResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddLiveAuctionItemAsync(ByVal AddLiveAuctionItemRequest As AddLiveAuctionItemRequestType)
        Me.AddLiveAuctionItemAsync(AddLiveAuctionItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddLiveAuctionItemAsync(ByVal AddLiveAuctionItemRequest As AddLiveAuctionItemRequestType, ByVal userState As Object)
        ' The check and the assignment are not locked. Two threads racing here on first use may
        ' each assign a delegate, but both delegates point at the same method, so either one
        ' works.
        If (Me.AddLiveAuctionItemOperationCompleted Is Nothing) Then
            Me.AddLiveAuctionItemOperationCompleted = AddressOf Me.OnAddLiveAuctionItemOperationCompleted
        End If
        Me.InvokeAsync("AddLiveAuctionItem", New Object() {AddLiveAuctionItemRequest}, Me.AddLiveAuctionItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddLiveAuctionItemOperationCompleted(ByVal arg As Object)
        ' This test is made only when the reply arrives. A handler attached after
        ' AddLiveAuctionItemAsync is called but before completion still receives the event.
        If (Not (Me.AddLiveAuctionItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddLiveAuctionItemCompleted(Me, New AddLiveAuctionItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AddMemberMessageAAQToPartner(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddMemberMessageAAQToPartnerRequest As AddMemberMessageAAQToPartnerRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddMemberMessageAAQToPartnerResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddMemberMessageAAQToPartnerResponseType
        ' Because RequesterCredentials is InOut, the header value is written into the request. If
        ' the reply carries that header, the member is overwritten from it, so reading it after
        ' this call may return the server's copy.
        Dim results() As Object = Me.Invoke("AddMemberMessageAAQToPartner", New Object() {AddMemberMessageAAQToPartnerRequest})
        Return CType(results(0),AddMemberMessageAAQToPartnerResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddMemberMessageAAQToPartnerAsync(ByVal AddMemberMessageAAQToPartnerRequest As AddMemberMessageAAQToPartnerRequestType)
        Me.AddMemberMessageAAQToPartnerAsync(AddMemberMessageAAQToPartnerRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddMemberMessageAAQToPartnerAsync(ByVal AddMemberMessageAAQToPartnerRequest As AddMemberMessageAAQToPartnerRequestType, ByVal userState As Object)
        If (Me.AddMemberMessageAAQToPartnerOperationCompleted Is Nothing) Then
            Me.AddMemberMessageAAQToPartnerOperationCompleted = AddressOf Me.OnAddMemberMessageAAQToPartnerOperationCompleted
        End If
        ' A userState given here comes back unchanged in the completion event. This is the only
        ' built-in way to match a reply to the call that made it.
        Me.InvokeAsync("AddMemberMessageAAQToPartner", New Object() {AddMemberMessageAAQToPartnerRequest}, Me.AddMemberMessageAAQToPartnerOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddMemberMessageAAQToPartnerOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddMemberMessageAAQToPartnerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the posted completion path with this client as sender. Handlers can
            ' therefore read the client's updated header from sender.
            RaiseEvent AddMemberMessageAAQToPartnerCompleted(Me, New AddMemberMessageAAQToPartnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AddMemberMessageRTQ(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddMemberMessageRTQRequest As AddMemberMessageRTQRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddMemberMessageRTQResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddMemberMessageRTQResponseType
        ' The AddMemberMessageRTQ request is serialized as-is, so any fields left at Nothing are
        ' typically omitted from the XML body.
        Dim results() As Object = Me.Invoke("AddMemberMessageRTQ", New Object() {AddMemberMessageRTQRequest})
        Return CType(results(0),AddMemberMessageRTQResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddMemberMessageRTQAsync(ByVal AddMemberMessageRTQRequest As AddMemberMessageRTQRequestType)
        Me.AddMemberMessageRTQAsync(AddMemberMessageRTQRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddMemberMessageRTQAsync(ByVal AddMemberMessageRTQRequest As AddMemberMessageRTQRequestType, ByVal userState As Object)
        If (Me.AddMemberMessageRTQOperationCompleted Is Nothing) Then
            ' AddressOf against Me binds the delegate to this client instance. Completions always
            ' return to the instance that started the call.
            Me.AddMemberMessageRTQOperationCompleted = AddressOf Me.OnAddMemberMessageRTQOperationCompleted
        End If
        Me.InvokeAsync("AddMemberMessageRTQ", New Object() {AddMemberMessageRTQRequest}, Me.AddMemberMessageRTQOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddMemberMessageRTQOperationCompleted(ByVal arg As Object)
        ' The backing-field check also stops RaiseEvent from being reached when no handler is
        ' attached.
        If (Not (Me.AddMemberMessageRTQCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddMemberMessageRTQCompleted(Me, New AddMemberMessageRTQCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AddMemberMessagesAAQToBidder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddMemberMessagesAAQToBidderRequest As AddMemberMessagesAAQToBidderRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddMemberMessagesAAQToBidderResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddMemberMessagesAAQToBidderResponseType
        ' The operation name contains "Messages", plural, unlike the other member-message calls;
        ' this string and the function name must keep that spelling to stay matched.
        Dim results() As Object = Me.Invoke("AddMemberMessagesAAQToBidder", New Object() {AddMemberMessagesAAQToBidderRequest})
        Return CType(results(0),AddMemberMessagesAAQToBidderResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddMemberMessagesAAQToBidderAsync(ByVal AddMemberMessagesAAQToBidderRequest As AddMemberMessagesAAQToBidderRequestType)
        Me.AddMemberMessagesAAQToBidderAsync(AddMemberMessagesAAQToBidderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddMemberMessagesAAQToBidderAsync(ByVal AddMemberMessagesAAQToBidderRequest As AddMemberMessagesAAQToBidderRequestType, ByVal userState As Object)
        If (Me.AddMemberMessagesAAQToBidderOperationCompleted Is Nothing) Then
            Me.AddMemberMessagesAAQToBidderOperationCompleted = AddressOf Me.OnAddMemberMessagesAAQToBidderOperationCompleted
        End If
        ' Both overloads converge here, so this line is the single place where
        ' AddMemberMessagesAAQToBidder is queued asynchronously.
        Me.InvokeAsync("AddMemberMessagesAAQToBidder", New Object() {AddMemberMessagesAAQToBidderRequest}, Me.AddMemberMessagesAAQToBidderOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddMemberMessagesAAQToBidderOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddMemberMessagesAAQToBidderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled comes from the base class, so this event is also raised for calls stopped
            ' through the client's cancel support.
            RaiseEvent AddMemberMessagesAAQToBidderCompleted(Me, New AddMemberMessagesAAQToBidderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AddOrder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddOrderRequest As AddOrderRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddOrderResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddOrderResponseType
        ' The reply element name AddOrderResponse and its namespace in the return attribute must
        ' match the server's body element exactly, or deserialization fails before the cast.
        Dim results() As Object = Me.Invoke("AddOrder", New Object() {AddOrderRequest})
        Return CType(results(0),AddOrderResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddOrderAsync(ByVal AddOrderRequest As AddOrderRequestType)
        Me.AddOrderAsync(AddOrderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddOrderAsync(ByVal AddOrderRequest As AddOrderRequestType, ByVal userState As Object)
        ' Once this field is set, it stays set for the life of the client; nothing in these
        ' members clears it.
        If (Me.AddOrderOperationCompleted Is Nothing) Then
            Me.AddOrderOperationCompleted = AddressOf Me.OnAddOrderOperationCompleted
        End If
        ' Only the request and the state cross to the background call. The header travels through
        ' the client's RequesterCredentials member as it stands when the request is serialized.
        Me.InvokeAsync("AddOrder", New Object() {AddOrderRequest}, Me.AddOrderOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddOrderOperationCompleted(ByVal arg As Object)
        ' If no AddOrderCompleted handler is attached, a finished AddOrder call leaves no trace on
        ' this path.
        If (Not (Me.AddOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddOrderCompleted(Me, New AddOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AddSecondChanceItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddSecondChanceItemRequest As AddSecondChanceItemRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddSecondChanceItemResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddSecondChanceItemResponseType
        ' AddSecondChanceItem follows the same pattern: a single request in, one response object
        ' at index 0 out.
        Dim results() As Object = Me.Invoke("AddSecondChanceItem", New Object() {AddSecondChanceItemRequest})
        Return CType(results(0),AddSecondChanceItemResponseType)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddSecondChanceItemAsync(ByVal AddSecondChanceItemRequest As AddSecondChanceItemRequestType)
        Me.AddSecondChanceItemAsync(AddSecondChanceItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddSecondChanceItemAsync(ByVal AddSecondChanceItemRequest As AddSecondChanceItemRequestType, ByVal userState As Object)
        ' The callback created here is the one that later raises AddSecondChanceItemCompleted.
        If (Me.AddSecondChanceItemOperationCompleted Is Nothing) Then
            Me.AddSecondChanceItemOperationCompleted = AddressOf Me.OnAddSecondChanceItemOperationCompleted
        End If
        Me.InvokeAsync("AddSecondChanceItem", New Object() {AddSecondChanceItemRequest}, Me.AddSecondChanceItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddSecondChanceItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddSecondChanceItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is passed on so handlers can tell which AddSecondChanceItem call finished
            ' when several are pending.
            RaiseEvent AddSecondChanceItemCompleted(Me, New AddSecondChanceItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare), _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:= _
              System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
    Public Function AddToItemDescription(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal AddToItemDescriptionRequest As AddToItemDescriptionRequestType) As <System.Xml.Serialization.XmlElementAttribute("AddToItemDescriptionResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> AddToItemDescriptionResponseType
        ' The attribute order differs here, but this has no effect on how the method is bound or
        ' serialized. The same empty SOAPAction, literal Bare style and InOut credentials apply.
        Dim results() As Object = Me.Invoke("AddToItemDescription", New Object() {AddToItemDescriptionRequest})
        ' A wrong element in the reply makes this CType throw InvalidCastException, since nothing
        ' checks the type first.
        Return CType(results(0), AddToItemDescriptionResponseType)
    End Function

    '''<remarks/>
    Public Overloads Sub AddToItemDescriptionAsync(ByVal AddToItemDescriptionRequest As AddToItemDescriptionRequestType)
        ' Delegates to the two-argument overload, so callers using either overload share the same
        ' cached callback field.
        Me.AddToItemDescriptionAsync(AddToItemDescriptionRequest, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub AddToItemDescriptionAsync(ByVal AddToItemDescriptionRequest As AddToItemDescriptionRequestType, ByVal userState As Object)
        ' Initialized on first async use, as for every other operation in this client.
        If (Me.AddToItemDescriptionOperationCompleted Is Nothing) Then
            Me.AddToItemDescriptionOperationCompleted = AddressOf Me.OnAddToItemDescriptionOperationCompleted
        End If
        ' Completion goes to OnAddToItemDescriptionOperationCompleted through the cached delegate,
        ' which is expected to follow the same raise-only-if-subscribed step as the handlers
        ' above.
        Me.InvokeAsync("AddToItemDescription", New Object() {AddToItemDescriptionRequest}, Me.AddToItemDescriptionOperationCompleted, userState)
    End Sub

End Class
