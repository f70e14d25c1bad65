' Wraps a set of remote SOAP operations as methods on a partial client proxy class. Each operation
' gets a blocking function that sends one request object and returns the typed response, plus
' asynchronous overloads that start the same call and report back through a Completed event.
' Blocking calls go through the inherited Invoke and asynchronous ones through InvokeAsync; both
' serialize the request with XmlSerializer. Every operation here sends the RequesterCredentials
' SOAP header both ways, so that member's value is shared by all calls on one instance. Each
' asynchronous operation lazily creates and keeps its own callback delegate, which routes
' completion to a private handler that raises the matching event.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class eBayAPIInterfaceService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The header attribute makes the proxy read the RequesterCredentials member into the outgoing
    ''' SOAP header and, because the direction is InOut, write any header returned by the service
    ''' back into that same member. Bare literal style puts the request object directly in the SOAP
    ''' body as the element named by its XmlElement attribute, with no wrapper element for the
    ''' operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetPopularKeywords(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetPopularKeywordsRequest As GetPopularKeywordsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetPopularKeywordsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetPopularKeywordsResponseType
        ' Invoke blocks until the reply arrives, serializing the single request object as the body
        ' element. A SOAP fault comes back as a thrown SoapException and a transport failure as a
        ' WebException, so nothing is returned in those cases.
        Dim results() As Object = Me.Invoke("GetPopularKeywords", New Object() {GetPopularKeywordsRequest})
        ' The first slot of the result array holds the deserialized GetPopularKeywordsResponse
        ' element. CType throws InvalidCastException if that slot holds another type; if it is
        ' Nothing, Nothing is returned.
        Return CType(results(0),GetPopularKeywordsResponseType)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state, so a handler of the Completed event cannot tell this call
    ''' apart from others started the same way.
    ''' </summary>
    Public Overloads Sub GetPopularKeywordsAsync(ByVal GetPopularKeywordsRequest As GetPopularKeywordsRequestType)
        Me.GetPopularKeywordsAsync(GetPopularKeywordsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetPopularKeywordsAsync(ByVal GetPopularKeywordsRequest As GetPopularKeywordsRequestType, ByVal userState As Object)
        ' The callback delegate is built only on the first asynchronous call and then reused, so
        ' later calls allocate no new delegate. Every call on this instance therefore completes
        ' through the same private handler.
        If (Me.GetPopularKeywordsOperationCompleted Is Nothing) Then
            Me.GetPopularKeywordsOperationCompleted = AddressOf Me.OnGetPopularKeywordsOperationCompleted
        End If
        ' InvokeAsync returns at once. When the call finishes, the stored callback receives an
        ' InvokeCompletedEventArgs carrying the results, any error, the cancelled flag and the
        ' userState given here.
        Me.InvokeAsync("GetPopularKeywords", New Object() {GetPopularKeywordsRequest}, Me.GetPopularKeywordsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an asynchronous GetPopularKeywords call ends, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub OnGetPopularKeywordsOperationCompleted(ByVal arg As Object)
        ' GetPopularKeywordsCompletedEvent is the backing field Visual Basic creates for the
        ' event. If no handler is attached, the completion is dropped silently, and any error it
        ' carries is lost with it.
        If (Not (Me.GetPopularKeywordsCompletedEvent) Is Nothing) Then
            ' The argument is typed Object only to fit the callback delegate signature. It is
            ' always the InvokeCompletedEventArgs that InvokeAsync passes to this callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw result array is handed on unchanged. The Error and Cancelled values let a
            ' handler check for failure before it reads the result.
            RaiseEvent GetPopularKeywordsCompleted(Me, New GetPopularKeywordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same pattern as GetPopularKeywords. The order of the two attributes differs from the block
    ''' above, but attribute order has no effect on how the call is serialized or which header is
    ''' sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetProductFamilyMembers(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetProductFamilyMembersRequest As GetProductFamilyMembersRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetProductFamilyMembersResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetProductFamilyMembersResponseType
        ' The operation name passed to Invoke must match this method's name, because the proxy
        ' looks up the method's SOAP metadata by that name. A mismatch fails at run time, not at
        ' compile time.
        Dim results() As Object = Me.Invoke("GetProductFamilyMembers", New Object() {GetProductFamilyMembersRequest})
        ' The reply is read as the GetProductFamilyMembersResponse element, as named in the
        ' return-value attribute above.
        Return CType(results(0),GetProductFamilyMembersResponseType)
    End Function
    
    ''' <summary>
    ''' The short overload exists only for callers with no state to track. It ends up on the same
    ''' code path as the two-argument form.
    ''' </summary>
    Public Overloads Sub GetProductFamilyMembersAsync(ByVal GetProductFamilyMembersRequest As GetProductFamilyMembersRequestType)
        Me.GetProductFamilyMembersAsync(GetProductFamilyMembersRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetProductFamilyMembersAsync(ByVal GetProductFamilyMembersRequest As GetProductFamilyMembersRequestType, ByVal userState As Object)
        ' The field is only assigned while it is Nothing, so concurrent first calls can at worst
        ' each store an equal delegate to the same handler. No call is ever lost by this.
        If (Me.GetProductFamilyMembersOperationCompleted Is Nothing) Then
            Me.GetProductFamilyMembersOperationCompleted = AddressOf Me.OnGetProductFamilyMembersOperationCompleted
        End If
        ' The request is wrapped in a one-element array because a bare operation carries exactly
        ' one body part.
        Me.InvokeAsync("GetProductFamilyMembers", New Object() {GetProductFamilyMembersRequest}, Me.GetProductFamilyMembersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProductFamilyMembersOperationCompleted(ByVal arg As Object)
        ' Checking the event's backing field before building the event args avoids allocating them
        ' when nothing listens.
        If (Not (Me.GetProductFamilyMembersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender passed to handlers is this proxy instance, which lets one handler serve
            ' several proxies.
            RaiseEvent GetProductFamilyMembersCompleted(Me, New GetProductFamilyMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request sent by GetProductFinder is serialized under the service namespace. The response
    ''' is expected under that same namespace as GetProductFinderResponse, or deserialization fails.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetProductFinder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetProductFinderRequest As GetProductFinderRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetProductFinderResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetProductFinderResponseType
        ' Because the call blocks, using it on a UI thread freezes that thread until the reply or
        ' a timeout arrives. The timeout comes from the inherited Timeout property.
        Dim results() As Object = Me.Invoke("GetProductFinder", New Object() {GetProductFinderRequest})
        Return CType(results(0),GetProductFinderResponseType)
    End Function
    
    Public Overloads Sub GetProductFinderAsync(ByVal GetProductFinderRequest As GetProductFinderRequestType)
        Me.GetProductFinderAsync(GetProductFinderRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetProductFinderAsync(ByVal GetProductFinderRequest As GetProductFinderRequestType, ByVal userState As Object)
        ' Each operation keeps its own callback field, so creating the GetProductFinder delegate
        ' does not affect the other operations' fields.
        If (Me.GetProductFinderOperationCompleted Is Nothing) Then
            Me.GetProductFinderOperationCompleted = AddressOf Me.OnGetProductFinderOperationCompleted
        End If
        ' The user state is stored by InvokeAsync and comes back unchanged in the event args. This
        ' lets a handler match a reply to the call that started it.
        Me.InvokeAsync("GetProductFinder", New Object() {GetProductFinderRequest}, Me.GetProductFinderOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProductFinderOperationCompleted(ByVal arg As Object)
        ' Raising through the event runs every attached handler in the order they were added.
        If (Not (Me.GetProductFinderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetProductFinderCompleted(Me, New GetProductFinderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetProductFinderXSL uses the same document-literal binding and the same header as the other
    ''' operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetProductFinderXSL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetProductFinderXSLRequest As GetProductFinderXSLRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetProductFinderXSLResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetProductFinderXSLResponseType
        ' Any SoapHeader returned by the service is copied into RequesterCredentials before this
        ' line returns.
        Dim results() As Object = Me.Invoke("GetProductFinderXSL", New Object() {GetProductFinderXSLRequest})
        Return CType(results(0),GetProductFinderXSLResponseType)
    End Function
    
    Public Overloads Sub GetProductFinderXSLAsync(ByVal GetProductFinderXSLRequest As GetProductFinderXSLRequestType)
        Me.GetProductFinderXSLAsync(GetProductFinderXSLRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starting a second call before the first completes is allowed by this code. Both calls report
    ''' through the same event, so a distinct userState is the only way to tell them apart.
    ''' </summary>
    Public Overloads Sub GetProductFinderXSLAsync(ByVal GetProductFinderXSLRequest As GetProductFinderXSLRequestType, ByVal userState As Object)
        If (Me.GetProductFinderXSLOperationCompleted Is Nothing) Then
            Me.GetProductFinderXSLOperationCompleted = AddressOf Me.OnGetProductFinderXSLOperationCompleted
        End If
        Me.InvokeAsync("GetProductFinderXSL", New Object() {GetProductFinderXSLRequest}, Me.GetProductFinderXSLOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProductFinderXSLOperationCompleted(ByVal arg As Object)
        ' The handler is called through the callback that InvokeAsync set up. When a
        ' synchronization context was present at the start, the event is raised on that context.
        If (Not (Me.GetProductFinderXSLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetProductFinderXSLCompleted(Me, New GetProductFinderXSLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' As with the other operations, only the request object's XML form is sent in the body; the
    ''' header carries the credentials member.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetProductSearchPage(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetProductSearchPageRequest As GetProductSearchPageRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetProductSearchPageResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetProductSearchPageResponseType
        ' The array passed to Invoke has to match the method's parameter list in order and count,
        ' here a single request object.
        Dim results() As Object = Me.Invoke("GetProductSearchPage", New Object() {GetProductSearchPageRequest})
        Return CType(results(0),GetProductSearchPageResponseType)
    End Function
    
    Public Overloads Sub GetProductSearchPageAsync(ByVal GetProductSearchPageRequest As GetProductSearchPageRequestType)
        Me.GetProductSearchPageAsync(GetProductSearchPageRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetProductSearchPageAsync(ByVal GetProductSearchPageRequest As GetProductSearchPageRequestType, ByVal userState As Object)
        ' Lazy creation keeps the delegate from being built for operations that are never called
        ' asynchronously.
        If (Me.GetProductSearchPageOperationCompleted Is Nothing) Then
            Me.GetProductSearchPageOperationCompleted = AddressOf Me.OnGetProductSearchPageOperationCompleted
        End If
        Me.InvokeAsync("GetProductSearchPage", New Object() {GetProductSearchPageRequest}, Me.GetProductSearchPageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProductSearchPageOperationCompleted(ByVal arg As Object)
        ' Errors from an asynchronous GetProductSearchPage call are never thrown. They appear only
        ' as the Error property of the event args, so with no handler attached a failure goes
        ' unseen.
        If (Not (Me.GetProductSearchPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetProductSearchPageCompleted(Me, New GetProductSearchPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The header and document-method attributes apply to GetProductSearchResults alone; each
    ''' operation in this class declares its own.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetProductSearchResults(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetProductSearchResultsRequest As GetProductSearchResultsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetProductSearchResultsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetProductSearchResultsResponseType
        Dim results() As Object = Me.Invoke("GetProductSearchResults", New Object() {GetProductSearchResultsRequest})
        ' If the service replies with a fault, Invoke throws before this cast, so the cast sees
        ' only successful replies.
        Return CType(results(0),GetProductSearchResultsResponseType)
    End Function
    
    Public Overloads Sub GetProductSearchResultsAsync(ByVal GetProductSearchResultsRequest As GetProductSearchResultsRequestType)
        Me.GetProductSearchResultsAsync(GetProductSearchResultsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetProductSearchResultsAsync(ByVal GetProductSearchResultsRequest As GetProductSearchResultsRequestType, ByVal userState As Object)
        ' Once stored, the delegate is reused for the life of the proxy, because nothing in this
        ' class resets the field.
        If (Me.GetProductSearchResultsOperationCompleted Is Nothing) Then
            Me.GetProductSearchResultsOperationCompleted = AddressOf Me.OnGetProductSearchResultsOperationCompleted
        End If
        Me.InvokeAsync("GetProductSearchResults", New Object() {GetProductSearchResultsRequest}, Me.GetProductSearchResultsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProductSearchResultsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetProductSearchResultsCompletedEvent) Is Nothing) Then
            ' The conversion fails with InvalidCastException only if the callback is handed
            ' something other than the invoke completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetProductSearchResultsCompleted(Me, New GetProductSearchResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetProductSellingPages follows the same request and response naming rule: the request
    ''' element is taken from the parameter type and the reply is read as
    ''' GetProductSellingPagesResponse.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetProductSellingPages(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetProductSellingPagesRequest As GetProductSellingPagesRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetProductSellingPagesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetProductSellingPagesResponseType
        Dim results() As Object = Me.Invoke("GetProductSellingPages", New Object() {GetProductSellingPagesRequest})
        ' A reply element with no content can deserialize to an empty response object, so callers
        ' should check its fields as well as whether it is Nothing.
        Return CType(results(0),GetProductSellingPagesResponseType)
    End Function
    
    Public Overloads Sub GetProductSellingPagesAsync(ByVal GetProductSellingPagesRequest As GetProductSellingPagesRequestType)
        Me.GetProductSellingPagesAsync(GetProductSellingPagesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetProductSellingPagesAsync(ByVal GetProductSellingPagesRequest As GetProductSellingPagesRequestType, ByVal userState As Object)
        ' This check and assignment run on the caller's thread before the request starts, so the
        ' callback exists before any completion can fire.
        If (Me.GetProductSellingPagesOperationCompleted Is Nothing) Then
            Me.GetProductSellingPagesOperationCompleted = AddressOf Me.OnGetProductSellingPagesOperationCompleted
        End If
        Me.InvokeAsync("GetProductSellingPages", New Object() {GetProductSellingPagesRequest}, Me.GetProductSellingPagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProductSellingPagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetProductSellingPagesCompletedEvent) Is Nothing) Then
            ' Results, Error, Cancelled and UserState are copied from the completion args into the
            ' typed event args one by one.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetProductSellingPagesCompleted(Me, New GetProductSellingPagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetPromotionRules lists the header attribute first, like GetPopularKeywords; this ordering
    ''' has no effect on the header sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetPromotionRules(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetPromotionRulesRequest As GetPromotionRulesRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetPromotionRulesResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetPromotionRulesResponseType
        ' The credentials header goes out with this request and is refreshed from the reply,
        ' because the header direction is InOut.
        Dim results() As Object = Me.Invoke("GetPromotionRules", New Object() {GetPromotionRulesRequest})
        Return CType(results(0),GetPromotionRulesResponseType)
    End Function
    
    Public Overloads Sub GetPromotionRulesAsync(ByVal GetPromotionRulesRequest As GetPromotionRulesRequestType)
        Me.GetPromotionRulesAsync(GetPromotionRulesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetPromotionRulesAsync(ByVal GetPromotionRulesRequest As GetPromotionRulesRequestType, ByVal userState As Object)
        ' Same one-time delegate setup as the other operations. Changing the handler name here
        ' requires renaming the matching private Sub below.
        If (Me.GetPromotionRulesOperationCompleted Is Nothing) Then
            Me.GetPromotionRulesOperationCompleted = AddressOf Me.OnGetPromotionRulesOperationCompleted
        End If
        Me.InvokeAsync("GetPromotionRules", New Object() {GetPromotionRulesRequest}, Me.GetPromotionRulesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPromotionRulesOperationCompleted(ByVal arg As Object)
        ' Without this guard the event args would be built even when no handler exists to receive
        ' them.
        If (Not (Me.GetPromotionRulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPromotionRulesCompleted(Me, New GetPromotionRulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetRecommendations serializes its request as a bare body element under the same namespace as
    ''' every other operation in this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetRecommendations(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetRecommendationsRequest As GetRecommendationsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetRecommendationsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetRecommendationsResponseType
        Dim results() As Object = Me.Invoke("GetRecommendations", New Object() {GetRecommendationsRequest})
        ' Casting to GetRecommendationsResponseType ties the blocking result to the element name
        ' given in the return attribute.
        Return CType(results(0),GetRecommendationsResponseType)
    End Function
    
    Public Overloads Sub GetRecommendationsAsync(ByVal GetRecommendationsRequest As GetRecommendationsRequestType)
        Me.GetRecommendationsAsync(GetRecommendationsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetRecommendationsAsync(ByVal GetRecommendationsRequest As GetRecommendationsRequestType, ByVal userState As Object)
        ' The field is per instance, so two proxy objects each create their own GetRecommendations
        ' callback.
        If (Me.GetRecommendationsOperationCompleted Is Nothing) Then
            Me.GetRecommendationsOperationCompleted = AddressOf Me.OnGetRecommendationsOperationCompleted
        End If
        Me.InvokeAsync("GetRecommendations", New Object() {GetRecommendationsRequest}, Me.GetRecommendationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRecommendationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRecommendationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the original userState, so state passed to the two-argument
            ' overload reaches this point unchanged.
            RaiseEvent GetRecommendationsCompleted(Me, New GetRecommendationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The header is both sent and read back for GetReturnURL, as for every operation shown.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetReturnURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetReturnURLRequest As GetReturnURLRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetReturnURLResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetReturnURLResponseType
        Dim results() As Object = Me.Invoke("GetReturnURL", New Object() {GetReturnURLRequest})
        ' Only the first element of the result array is used, because a bare operation has a
        ' single return part and no out parameters.
        Return CType(results(0),GetReturnURLResponseType)
    End Function
    
    Public Overloads Sub GetReturnURLAsync(ByVal GetReturnURLRequest As GetReturnURLRequestType)
        Me.GetReturnURLAsync(GetReturnURLRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetReturnURLAsync(ByVal GetReturnURLRequest As GetReturnURLRequestType, ByVal userState As Object)
        ' Lazy creation here follows the same rule as the other operations: one delegate per
        ' instance per operation.
        If (Me.GetReturnURLOperationCompleted Is Nothing) Then
            Me.GetReturnURLOperationCompleted = AddressOf Me.OnGetReturnURLOperationCompleted
        End If
        Me.InvokeAsync("GetReturnURL", New Object() {GetReturnURLRequest}, Me.GetReturnURLOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetReturnURLOperationCompleted(ByVal arg As Object)
        ' A GetReturnURL completion with no listener is discarded, including a cancellation or an
        ' error.
        If (Not (Me.GetReturnURLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetReturnURLCompleted(Me, New GetReturnURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetRuName uses the document-literal bare style, so the request type's XML mapping alone
    ''' decides the body content.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetRuName(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetRuNameRequest As GetRuNameRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetRuNameResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetRuNameResponseType
        ' The string passed here names the proxy method whose metadata Invoke uses, so it must
        ' stay equal to GetRuName.
        Dim results() As Object = Me.Invoke("GetRuName", New Object() {GetRuNameRequest})
        Return CType(results(0),GetRuNameResponseType)
    End Function
    
    Public Overloads Sub GetRuNameAsync(ByVal GetRuNameRequest As GetRuNameRequestType)
        Me.GetRuNameAsync(GetRuNameRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetRuNameAsync(ByVal GetRuNameRequest As GetRuNameRequestType, ByVal userState As Object)
        ' The delegate points at OnGetRuNameOperationCompleted, which converts the generic
        ' completion into the typed GetRuName event.
        If (Me.GetRuNameOperationCompleted Is Nothing) Then
            Me.GetRuNameOperationCompleted = AddressOf Me.OnGetRuNameOperationCompleted
        End If
        Me.InvokeAsync("GetRuName", New Object() {GetRuNameRequest}, Me.GetRuNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRuNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRuNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new event args object is created for each completion, so handlers do not share
            ' state between calls.
            RaiseEvent GetRuNameCompleted(Me, New GetRuNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetSearchResults differs from GetSearchResultsExpress only in its request and response types
    ''' and its element names; the binding and header are the same.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
    Public Function GetSearchResults(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetSearchResultsRequest As GetSearchResultsRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetSearchResultsResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetSearchResultsResponseType
        ' Invoke throws on a SOAP fault, so a caller sees an exception rather than a response
        ' object when the service rejects the request.
        Dim results() As Object = Me.Invoke("GetSearchResults", New Object() {GetSearchResultsRequest})
        Return CType(results(0),GetSearchResultsResponseType)
    End Function
    
    Public Overloads Sub GetSearchResultsAsync(ByVal GetSearchResultsRequest As GetSearchResultsRequestType)
        Me.GetSearchResultsAsync(GetSearchResultsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetSearchResultsAsync(ByVal GetSearchResultsRequest As GetSearchResultsRequestType, ByVal userState As Object)
        ' Uses the GetSearchResults callback field, separate from the GetSearchResultsExpress path
        ' below.
        If (Me.GetSearchResultsOperationCompleted Is Nothing) Then
            Me.GetSearchResultsOperationCompleted = AddressOf Me.OnGetSearchResultsOperationCompleted
        End If
        Me.InvokeAsync("GetSearchResults", New Object() {GetSearchResultsRequest}, Me.GetSearchResultsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSearchResultsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSearchResultsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised only after the InvokeCompletedEventArgs cast, so a handler
            ' always receives completion data, never the raw callback argument.
            RaiseEvent GetSearchResultsCompleted(Me, New GetSearchResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The last operation binds the same way: the request is sent in the body, and the credentials
    ''' header is sent and read back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("RequesterCredentials", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetSearchResultsExpress(<System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")> ByVal GetSearchResultsExpressRequest As GetSearchResultsExpressRequestType) As <System.Xml.Serialization.XmlElementAttribute("GetSearchResultsExpressResponse", Namespace:="urn:ebay:apis:eBLBaseComponents")> GetSearchResultsExpressResponseType
        Dim results() As Object = Me.Invoke("GetSearchResultsExpress", New Object() {GetSearchResultsExpressRequest})
        ' The reply must be a GetSearchResultsExpressResponse element under the service namespace,
        ' or deserialization fails before this cast.
        Return CType(results(0),GetSearchResultsExpressResponseType)
    End Function
    
    Public Overloads Sub GetSearchResultsExpressAsync(ByVal GetSearchResultsExpressRequest As GetSearchResultsExpressRequestType)
        ' Forwards to the overload that takes a user state, passing Nothing, so completions
        ' started here all carry an empty state object.
        Me.GetSearchResultsExpressAsync(GetSearchResultsExpressRequest, Nothing)
    End Sub
    
End Class
