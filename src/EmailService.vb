' Provides a SOAP client for a remote SendEmail operation, together with the message type it sends
' and the result type its asynchronous form reports. The constructor reads the endpoint from the
' application settings and decides whether default credentials apply. The Url and
' UseDefaultCredentials properties keep that decision consistent when either one changes later.
' SendEmail blocks and returns the service's reply string. SendEmailAsync starts the same call,
' and on completion OnSendEmailOperationCompleted wraps the results in SendEmailCompletedEventArgs
' and raises SendEmailCompleted.
Imports VeldaDex.com.ebay.developer
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global.VeldaDex.com.belvirio.Email
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EmailServiceSoap", [Namespace]:="http://www.belvirio.com/belvirio/jigarosoftware/")>  _
    Public Class EmailService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first asynchronous send and reused by every later one, so each completion
        ''' is routed to OnSendEmailOperationCompleted.
        ''' </summary>
        Private SendEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned credentials, or when the endpoint was not local at
        ''' construction. While it is false, moving Url off a local endpoint turns default
        ''' credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.VeldaDex_com_belvirio_www_EmailService
            ' A localhost endpoint gets default credentials automatically, recorded as not
            ' explicit so that a later Url change can undo them. Any other endpoint leaves the
            ' base setting untouched and counts as explicit.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when all three conditions hold: the current URL is
                ' local, the constructor set them rather than the caller, and the new URL is not
                ' local. Example: moving from localhost:8080 to a remote host clears them, while
                ' moving from localhost:8080 to localhost:9000 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the current value, marks the choice as the caller's, so
                ' the Url setter stops overriding it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event SendEmailCompleted As SendEmailCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.belvirio.com/belvirio/jigarosoftware/SendEmail", RequestNamespace:="http://www.belvirio.com/belvirio/jigarosoftware/", ResponseNamespace:="http://www.belvirio.com/belvirio/jigarosoftware/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendEmail(ByVal Info As EmailInfo, ByVal IncludeIP As Boolean) As String
            ' Invoke serializes both arguments into the wrapped request, and the service's single
            ' return value arrives as the first element of the result array.
            Dim results() As Object = Me.Invoke("SendEmail", New Object() {Info, IncludeIP})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SendEmailAsync(ByVal Info As EmailInfo, ByVal IncludeIP As Boolean)
            Me.SendEmailAsync(Info, IncludeIP, Nothing)
        End Sub
        
        Public Overloads Sub SendEmailAsync(ByVal Info As EmailInfo, ByVal IncludeIP As Boolean, ByVal userState As Object)
            If (Me.SendEmailOperationCompleted Is Nothing) Then
                Me.SendEmailOperationCompleted = AddressOf Me.OnSendEmailOperationCompleted
            End If
            ' userState is passed through to the completion event so that callers can tell
            ' concurrent sends apart, and CancelAsync identifies a call by the same object.
            Me.InvokeAsync("SendEmail", New Object() {Info, IncludeIP}, Me.SendEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendEmailOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completion is dropped, including any error it carried.
            If (Not (Me.SendEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendEmailCompleted(Me, New SendEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Each property only stores and returns its field, and nothing here is validated before the
    ''' object is serialized into a request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.belvirio.com/belvirio/jigarosoftware/")>  _
    Public Class EmailInfo
        
        Private subjectField As String
        
        Private senderField As String
        
        Private recipientField As String
        
        Private replyToField As String
        
        Private bodyField As String
        
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        Public Property Sender() As String
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property
        
        Public Property Recipient() As String
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        Public Property ReplyTo() As String
            Get
                Return Me.replyToField
            End Get
            Set
                Me.replyToField = value
            End Set
        End Property
        
        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set
                Me.bodyField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw result array of the completed call, and Result reads its first element.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws first if the call failed or was cancelled, because in those cases the
                ' result array cannot be relied on.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SendEmailCompletedEventHandler(ByVal sender As Object, ByVal e As SendEmailCompletedEventArgs)
End Namespace
