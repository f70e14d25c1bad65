Imports VeldaDex.com.ebay.developer
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Carries the outcome of an asynchronous ReviseItem call. Result throws if the call failed,
''' wrapping the error in a TargetInvocationException, or if it was cancelled, with an
''' InvalidOperationException, so check Error and Cancelled first. Only the proxy in this
''' assembly builds it, with the single return value at index 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReviseItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ReviseItemResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ReviseItemResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReviseLiveAuctionItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for ReviseLiveAuctionItem. Read Result only
    ''' when Error is Nothing and Cancelled is False.
    ''' </summary>
    Public ReadOnly Property Result() As ReviseLiveAuctionItemResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ReviseLiveAuctionItemResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReviseMyMessagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for ReviseMyMessages.
    ''' </summary>
    Public ReadOnly Property Result() As ReviseMyMessagesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ReviseMyMessagesResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReviseMyMessagesFoldersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for ReviseMyMessagesFolders.
    ''' </summary>
    Public ReadOnly Property Result() As ReviseMyMessagesFoldersResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ReviseMyMessagesFoldersResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SellerReverseDisputeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SellerReverseDispute.
    ''' </summary>
    Public ReadOnly Property Result() As SellerReverseDisputeResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SellerReverseDisputeResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SendInvoiceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SendInvoice.
    ''' </summary>
    Public ReadOnly Property Result() As SendInvoiceResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SendInvoiceResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetNotificationPreferencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SetNotificationPreferences.
    ''' </summary>
    Public ReadOnly Property Result() As SetNotificationPreferencesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetNotificationPreferencesResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetPictureManagerDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SetPictureManagerDetails.
    ''' </summary>
    Public ReadOnly Property Result() As SetPictureManagerDetailsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetPictureManagerDetailsResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetPromotionRulesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SetPromotionRules.
    ''' </summary>
    Public ReadOnly Property Result() As SetPromotionRulesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetPromotionRulesResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetReturnURLCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SetReturnURL.
    ''' </summary>
    Public ReadOnly Property Result() As SetReturnURLResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetReturnURLResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetStoreCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SetStore.
    ''' </summary>
    Public ReadOnly Property Result() As SetStoreResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetStoreResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetStoreCategoriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SetStoreCategories.
    ''' </summary>
    Public ReadOnly Property Result() As SetStoreCategoriesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetStoreCategoriesResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetStoreCustomPageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SetStoreCustomPage.
    ''' </summary>
    Public ReadOnly Property Result() As SetStoreCustomPageResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetStoreCustomPageResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetStorePreferencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SetStorePreferences.
    ''' </summary>
    Public ReadOnly Property Result() As SetStorePreferencesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetStorePreferencesResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetTaxTableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SetTaxTable.
    ''' </summary>
    Public ReadOnly Property Result() As SetTaxTableResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetTaxTableResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetUserNotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SetUserNotes.
    ''' </summary>
    Public ReadOnly Property Result() As SetUserNotesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetUserNotesResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetUserPreferencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for SetUserPreferences.
    ''' </summary>
    Public ReadOnly Property Result() As SetUserPreferencesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetUserPreferencesResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidateChallengeInputCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for ValidateChallengeInput.
    ''' </summary>
    Public ReadOnly Property Result() As ValidateChallengeInputResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ValidateChallengeInputResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidateTestUserRegistrationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for ValidateTestUserRegistration.
    ''' </summary>
    Public ReadOnly Property Result() As ValidateTestUserRegistrationResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ValidateTestUserRegistrationResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VeROReportItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for VeROReportItems.
    ''' </summary>
    Public ReadOnly Property Result() As VeROReportItemsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),VeROReportItemsResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VerifyAddItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for VerifyAddItem.
    ''' </summary>
    Public ReadOnly Property Result() As VerifyAddItemResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),VerifyAddItemResponseType)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VerifyAddSecondChanceItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same rules as ReviseItemCompletedEventArgs, for VerifyAddSecondChanceItem.
    ''' </summary>
    Public ReadOnly Property Result() As VerifyAddSecondChanceItemResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),VerifyAddSecondChanceItemResponseType)
        End Get
    End Property
End Class

Namespace Global.VeldaDex.com.belvirio.Email
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EmailServiceSoap", [Namespace]:="http://www.belvirio.com/belvirio/jigarosoftware/")>  _
    Public Class EmailService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private SendEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned UseDefaultCredentials, or when the constructor found a
        ''' non-local URL. Only while it is False can the Url setter change credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from application settings. A local server on a high port gets default
        ''' credentials, and any other address leaves the base default alone and counts as already
        ''' chosen, so later URL changes never alter it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.VeldaDex_com_belvirio_www_EmailService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows only hides the base member. Code that holds this object as
        ''' SoapHttpClientProtocol or another base type reaches the base Url directly and skips the
        ''' credential handling below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials that were switched on automatically for a local server are
                ' switched off when the URL moves to a non-local host, so they are not sent there.
                ' For example, moving from localhost on port 8080 to a remote host, with the flag
                ' still False, leaves UseDefaultCredentials False. Once the caller has set
                ' UseDefaultCredentials, that value is kept across every URL change.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Goes through MyBase so the shadowed setter does not mark the value as set
                    ' explicitly, which leaves the flag False.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned only after the check, because the check needs the previous URL in
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed like Url, so an assignment made through a base-typed reference does not set the
        ''' explicit flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' After any assignment, even of the current value, the Url setter no longer
                ' touches credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event SendEmailCompleted As SendEmailCompletedEventHandler
        
        ''' <summary>
        ''' With wrapped literal style, the request element is named after the method and each
        ''' parameter name becomes a child element name, so renaming Info or IncludeIP changes the
        ''' XML sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.belvirio.com/belvirio/jigarosoftware/SendEmail", RequestNamespace:="http://www.belvirio.com/belvirio/jigarosoftware/", ResponseNamespace:="http://www.belvirio.com/belvirio/jigarosoftware/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendEmail(ByVal Info As EmailInfo, ByVal IncludeIP As Boolean) As String
            ' The arguments must stay in the order of the method's parameters. The string the
            ' service returns is at index 0.
            Dim results() As Object = Me.Invoke("SendEmail", New Object() {Info, IncludeIP})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SendEmailAsync(ByVal Info As EmailInfo, ByVal IncludeIP As Boolean)
            Me.SendEmailAsync(Info, IncludeIP, Nothing)
        End Sub
        
        Public Overloads Sub SendEmailAsync(ByVal Info As EmailInfo, ByVal IncludeIP As Boolean, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and reused for every
            ' later one.
            If (Me.SendEmailOperationCompleted Is Nothing) Then
                Me.SendEmailOperationCompleted = AddressOf Me.OnSendEmailOperationCompleted
            End If
            ' Returns at once. With several calls in flight each needs its own userState object,
            ' because the base class rejects a state object that an outstanding call is already
            ' using. Completion is posted through the synchronization context that was current
            ' here, so a call started on the Windows Forms UI thread raises its event on that
            ' thread.
            Me.InvokeAsync("SendEmail", New Object() {Info, IncludeIP}, Me.SendEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendEmailOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result is dropped without notice, and so is any error.
            If (Not (Me.SendEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendEmailCompleted(Me, New SendEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels only the outstanding call that was started with this same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats a URL as a local development server only when the host is "localhost" in any
        ''' letter case and the port is 1024 or higher. For example, a localhost address on port
        ''' 8080 gives True, while the same host on the default HTTP port 80 gives False, as does
        ''' any other host. A URL that is Nothing or empty gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw. Through AndAlso, the
            ' Url setter parses the new value here only when the old URL was local and credentials
            ' were never set explicitly, so in every other case a new value is stored without
            ' being parsed.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The string the SendEmail service returned. Like the other result classes, it throws
        ''' instead if the call failed or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Enum AccessRuleCurrentStatusCodeType
    
    ''' <summary>
    ''' As the first member it has the value 0, so a field of this type that was never assigned
    ''' reads as NotSet.
    ''' </summary>
    NotSet
    
    HourlyLimitExceeded
    
    DailyLimitExceeded
    
    PeriodicLimitExceeded
    
    HourlySoftLimitExceeded
    
    DailySoftLimitExceeded
    
    PeriodicSoftLimitExceeded
    
    '''<summary>
    '''Nicht verwenden. Dient nur zum zukünftigen Erweitern. Wird in der WSDL nicht übergeben.
    '''</summary>
    CustomCode
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Enum AccessRuleStatusCodeType
    
    '''<summary>
    '''Die Regel ist ausgeschaltet und wird grundsätzlich nicht angewendet.
    '''</summary>
    RuleOff
    
    '''<summary>
    '''Die Regel ist eingeschaltet.
    '''</summary>
    RuleOn
    
    '''<summary>
    '''Die Aktion ist blockiert.
    '''</summary>
    ApplicationBlocked
    
    '''<summary>
    '''Nicht verwenden. Dient nur zum zukünftigen Erweitern. Wird in der WSDL nicht übergeben.
    '''</summary>
    CustomCode
End Enum
