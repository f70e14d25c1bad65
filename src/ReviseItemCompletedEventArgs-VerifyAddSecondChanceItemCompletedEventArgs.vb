' Wraps the outcome of each asynchronous web-service call in a typed AsyncCompletedEventArgs, one
' class per operation. Every class follows one pattern. A Friend constructor passes the exception,
' cancelled flag and user state to the base class and keeps the raw results array. A Result
' property calls RaiseExceptionIfNecessary before casting element 0 to that operation's response
' type. Reading Result is therefore where a failed or cancelled call turns into an exception. The
' classes share no state and declare no setters.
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
    
    ''' <summary>
    ''' Raw values from the completed call; only element 0 is ever read, so any further elements go
    ''' unused.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception and cancelled flag fixed here decide whether every later read of Result
    ''' throws. userState passes through untouched, so a handler serving several concurrent calls
    ''' can tell them apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores these as Error, Cancelled and UserState; RaiseExceptionIfNecessary
        ' reads Error and Cancelled back.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference itself rather than a copy, so changes made to that array after
        ' construction would show through Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No cached value: each read repeats the state check and the cast, so a failed call throws on
    ''' every read, not just the first.
    ''' </summary>
    Public ReadOnly Property Result() As ReviseItemResponseType
        Get
            ' Runs before the array is touched, so a failed or cancelled call surfaces as the base
            ' class's exception and never as an index or cast error from results.
            Me.RaiseExceptionIfNecessary
            ' When the call succeeded, a Nothing array gives NullReferenceException, an empty one
            ' IndexOutOfRangeException, and an element of another type InvalidCastException.
            Return CType(Me.results(0),ReviseItemResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for ReviseLiveAuctionItem: the constructor, results field and Result follow
''' ReviseItemCompletedEventArgs exactly, and only the cast target differs.
''' </summary>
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
            ' If slot 0 holds a response of another operation, the cast fails with
            ' InvalidCastException even though Error is Nothing.
            Return CType(Me.results(0),ReviseLiveAuctionItemResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for ReviseMyMessages, built inside this assembly only; a handler reads
''' Error and Cancelled from the base class and Result from here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReviseMyMessagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState all come from the base class; this class adds nothing to
        ' them.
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

''' <summary>
''' Completion arguments for ReviseMyMessagesFolders, differing from
''' ReviseMyMessagesCompletedEventArgs only in the response type Result returns.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReviseMyMessagesFoldersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Takes the same four arguments, in the same order, as every other constructor in this file,
    ''' so the creator can build any of them the same way.
    ''' </summary>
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

''' <summary>
''' Completion arguments for SellerReverseDispute, holding its SellerReverseDisputeResponseType in
''' results(0).
''' </summary>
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
            ' A cancelled call throws InvalidOperationException here even if results(0) holds a
            ' value, because the check comes before the read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SellerReverseDisputeResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for SendInvoice; UserState, inherited from the base class, returns the
''' object the caller supplied when the call began.
''' </summary>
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
            ' Result is typed, so callers get SendInvoiceResponseType without casting themselves;
            ' the cast happens here on each read.
            Return CType(Me.results(0),SendInvoiceResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for SetNotificationPreferences.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetNotificationPreferencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Not exposed directly; callers see its contents only through the checked Result property.
    ''' </summary>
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
            ' When Error is set, the thrown TargetInvocationException carries it as
            ' InnerException, so a handler that reads Result inside a Try can unwrap it there.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetNotificationPreferencesResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for SetPictureManagerDetails.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetPictureManagerDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is stored as given; its length and element type are first examined when Result
        ' is read.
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

''' <summary>
''' Completion arguments for SetPromotionRules, with SetPromotionRulesResponseType as the result
''' type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetPromotionRulesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' If both an exception and cancelled True are passed, Result throws
        ' TargetInvocationException, because the base check looks at Error before Cancelled.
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

''' <summary>
''' Completion arguments for SetReturnURL.
''' </summary>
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
            ' Result is read-only and the class declares no other public member, so the results
            ' array cannot be replaced after construction.
            Return CType(Me.results(0),SetReturnURLResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for SetStore; the three SetStore classes that follow differ from it only in
''' response type.
''' </summary>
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
            ' The value returned is the object in results(0) itself, so two reads return the same
            ' instance.
            Return CType(Me.results(0),SetStoreResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for SetStoreCategories.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetStoreCategoriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' After this, the instance's state is fixed: the base class exposes Error, Cancelled and
        ' UserState read-only.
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

''' <summary>
''' Completion arguments for SetStoreCustomPage.
''' </summary>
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
            ' Reading Result in a handler without first testing Error or Cancelled moves any
            ' failure into the handler as an exception.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetStoreCustomPageResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for SetStorePreferences.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetStorePreferencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Same base-class call as the other constructors; the order exception, cancelled,
        ' userState matches AsyncCompletedEventArgs.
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

''' <summary>
''' Completion arguments for SetTaxTable.
''' </summary>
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
            ' Throwing here does not change the stored Error, so the handler can still inspect
            ' Error after catching the exception.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetTaxTableResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for SetUserNotes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetUserNotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private and assigned only by the constructor below.
    ''' </summary>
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

''' <summary>
''' Completion arguments for SetUserPreferences.
''' </summary>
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
            ' Returns SetUserPreferencesResponseType directly; no conversion beyond the cast is
            ' applied.
            Return CType(Me.results(0),SetUserPreferencesResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for ValidateChallengeInput.
''' </summary>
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
            ' For a cancelled call this throws even when results is Nothing, because the array is
            ' never reached.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ValidateChallengeInputResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for ValidateTestUserRegistration.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidateTestUserRegistrationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored without inspection; an empty array here would only fail later, in Result.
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

''' <summary>
''' Completion arguments for VeROReportItems.
''' </summary>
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
            ' Whether Result throws depends only on the exception and cancelled values passed at
            ' construction, not on the array.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),VeROReportItemsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for VerifyAddItem.
''' </summary>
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
            ' Only slot 0 is used; a results array with extra elements still gives the first one.
            Return CType(Me.results(0),VerifyAddItemResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for VerifyAddSecondChanceItem, the last class in the file and built the
''' same way as the rest.
''' </summary>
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
            ' On success the handler gets the VerifyAddSecondChanceItemResponseType stored at
            ' index 0, cast once per read.
            Return CType(Me.results(0),VerifyAddSecondChanceItemResponseType)
        End Get
    End Property
End Class
