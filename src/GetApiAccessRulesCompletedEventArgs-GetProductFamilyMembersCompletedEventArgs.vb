' Wraps the outcome of asynchronous service calls in event-argument objects, with one class per
' operation, each inheriting AsyncCompletedEventArgs. Every class follows the same path. Code in
' this assembly builds it through the Friend constructor, passing an object array of return values
' plus the error, the cancellation flag and the caller's state token. The base class keeps those
' last three, and the class keeps the array. Result is the only member that reads the array: it
' calls RaiseExceptionIfNecessary first, then casts element 0 to the operation's response type, so
' handlers should test Error and Cancelled before reading Result.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Completion arguments for the GetApiAccessRules call. DebuggerStepThrough makes the debugger step
''' over these members, and DesignerCategory("code") makes design tools open the class in code view
''' rather than on a component surface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetApiAccessRulesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw return values exactly as handed to the constructor. The array reference is
    ''' stored, not copied, so later changes to that array by its creator show up through Result.
    ''' Only index 0 is ever read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope means only code in the same assembly can build these arguments. The exception,
    ''' cancellation flag and user state go to the base class, which exposes them as Error,
    ''' Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No check is made here: a Nothing or empty array is accepted and only fails later, when
        ' Result is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed view of the first return value, which is how a completed-event handler gets the
    ''' GetApiAccessRulesResponseType reply.
    ''' </summary>
    Public ReadOnly Property Result() As GetApiAccessRulesResponseType
        Get
            ' Must run before the array is touched. If Error is set, it throws a
            ' TargetInvocationException whose InnerException is that error; otherwise, if
            ' Cancelled is True, it throws InvalidOperationException. Example: with Error holding
            ' an IOException and Cancelled False, reading Result throws TargetInvocationException
            ' wrapping that IOException; with Error Nothing and Cancelled True, it throws
            ' InvalidOperationException instead.
            Me.RaiseExceptionIfNecessary
            ' Index 0 holds the single return value. A Nothing array gives NullReferenceException,
            ' an empty one gives IndexOutOfRangeException, and an element of an unconvertible type
            ' gives InvalidCastException.
            Return CType(Me.results(0),GetApiAccessRulesResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Same contract as the access-rules arguments, but Result yields GetAttributesCSResponseType.
''' Handlers should test Error and Cancelled before reading it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAttributesCSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array as is. A longer array is allowed, but any elements past index 0
        ' are never exposed.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetAttributesCSResponseType
        Get
            ' The guard comes first, so a failed or cancelled call never reaches the cast below.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetAttributesCSResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose Result is a GetAttributesXSLResponseType. They can be built only
''' inside this assembly, through the Friend constructor.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAttributesXSLCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState all live in the base class, so this class adds only the
        ' result array.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetAttributesXSLResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' An element at index 0 that cannot be converted to GetAttributesXSLResponseType makes
            ' this CType throw InvalidCastException.
            Return CType(Me.results(0),GetAttributesXSLResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Carries a GetBestOffers outcome to a completion handler. UserState lets the handler tell apart
''' several calls that were started with different tokens.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBestOffersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetBestOffersResponseType
        Get
            ' Reading Result on a cancelled call throws InvalidOperationException here, so a
            ' handler that ignores Cancelled fails at this line.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetBestOffersResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetBidderList. The result array is set once in the constructor and
''' never reassigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBidderListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetBidderListResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns whatever sits at index 0 once the guard passes. A Nothing element goes
            ' through the cast without an exception.
            Return CType(Me.results(0),GetBidderListResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Typed completion arguments for GetCategories, following the pattern shared by every class in
''' this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCategoriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is shared with its creator rather than copied, so any change made to it
        ' afterwards is visible through Result.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCategoriesResponseType
        Get
            ' Throws before the cast whenever Error is not Nothing, even if Cancelled is also
            ' True, because the error check comes first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCategoriesResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments exposing a GetCategory2CSResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCategory2CSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Not validated anywhere in the class. Its length and element type are only checked
    ''' implicitly, when Result indexes and casts it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCategory2CSResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Only the first element is used. For a one-value reply, an array of length 1 is all
            ' that is needed.
            Return CType(Me.results(0),GetCategory2CSResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Handler-facing wrapper for the GetCategory2FinanceOffer result and its call status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCategory2FinanceOfferCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The parameters mirror the base constructor plus the results array, and only results is kept
    ''' in this class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCategory2FinanceOfferResponseType
        Get
            ' An error surfaces here as a TargetInvocationException, so handlers that catch it
            ' should look at its InnerException for the original failure.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCategory2FinanceOfferResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose Result is a GetCategoryFeaturesResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCategoryFeaturesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCategoryFeaturesResponseType
        Get
            ' Every read of Result repeats this check. The property does not cache the converted
            ' value, so each access re-indexes and re-casts the array.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCategoryFeaturesResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Wraps the GetCategoryListings outcome. Error, Cancelled and UserState can be read without
''' triggering any exception; only Result throws.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCategoryListingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCategoryListingsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts index 0 to GetCategoryListingsResponseType once the guard has passed.
            Return CType(Me.results(0),GetCategoryListingsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetCategoryMappings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCategoryMappingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same role as in the other classes: the raw result array whose first element becomes Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCategoryMappingsResponseType
        Get
            ' Example: Error = Nothing with Cancelled = False lets execution fall through to the
            ' cast, while any other combination throws here.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCategoryMappingsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments carrying a GetChallengeTokenResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetChallengeTokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Callable only inside this assembly, so outside code receives these arguments but never
    ''' creates them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetChallengeTokenResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 0 is the only element read, and a zero-length array throws
            ' IndexOutOfRangeException at this point.
            Return CType(Me.results(0),GetChallengeTokenResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetCharities. Result is read-only and has no setter, so the payload
''' cannot be replaced after construction.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCharitiesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCharitiesResponseType
        Get
            ' Base-class guard that checks the error first, then cancellation.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCharitiesResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Carries the GetContextualKeywords reply and the call status to a completion handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetContextualKeywordsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference only; the base constructor has already recorded the error, the flag
        ' and the state.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetContextualKeywordsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the first element as GetContextualKeywordsResponseType. A Nothing array
            ' raises NullReferenceException here.
            Return CType(Me.results(0),GetContextualKeywordsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetCrossPromotions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCrossPromotionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCrossPromotionsResponseType
        Get
            ' A handler that reads Result without first checking Error sees the failure as a
            ' TargetInvocationException thrown at this line.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCrossPromotionsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose typed Result is a GetDescriptionTemplatesResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDescriptionTemplatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetDescriptionTemplatesResponseType
        Get
            ' Runs on every access, so reading Result twice on a failed call throws twice.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetDescriptionTemplatesResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetDispute. DebuggerStepThrough makes the debugger step over its
''' members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDisputeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetDisputeResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Yields the GetDisputeResponseType stored at index 0.
            Return CType(Me.results(0),GetDisputeResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Typed completion arguments for GetFeedback.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFeedbackCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private and read only by Result, so the array's first slot is the whole of this class's
    ''' payload.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetFeedbackResponseType
        Get
            ' The guard runs before the cast, in the same order as every class here.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetFeedbackResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments holding a GetFinanceOffersResponseType result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFinanceOffersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Passing Nothing for exception and False for cancelled produces arguments whose Result passes
    ''' the guard and reaches the cast.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetFinanceOffersResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast of index 0 to GetFinanceOffersResponseType.
            Return CType(Me.results(0),GetFinanceOffersResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetHighBidders.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetHighBiddersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetHighBiddersResponseType
        Get
            ' Example: Cancelled True with Error Nothing throws InvalidOperationException here, so
            ' Result returns no value in that case.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetHighBiddersResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose Result is a GetItemResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept without copying; index 0 is read on each Result access rather than at construction.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetItemResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts the first return value. An element of a type that cannot be converted raises
            ' InvalidCastException.
            Return CType(Me.results(0),GetItemResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Carries the GetItemRecommendations outcome to completion handlers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemRecommendationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetItemRecommendationsResponseType
        Get
            ' The base class decides here whether the payload may be exposed at all.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetItemRecommendationsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetItemShipping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemShippingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetItemShippingResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns index 0 cast to GetItemShippingResponseType.
            Return CType(Me.results(0),GetItemShippingResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetItemTransactions. The DesignerCategory attribute makes design tools
''' open the class in code view.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemTransactionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetItemTransactionsResponseType
        Get
            ' An error passed to the constructor surfaces here as the InnerException of a
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetItemTransactionsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose Result is a GetItemsAwaitingFeedbackResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemsAwaitingFeedbackCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot per return value, and this reply uses slot 0 only.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetItemsAwaitingFeedbackResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing at index 0 passes through the cast rather than causing an exception.
            Return CType(Me.results(0),GetItemsAwaitingFeedbackResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetLiveAuctionBidders.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLiveAuctionBiddersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetLiveAuctionBiddersResponseType
        Get
            ' Checks Error, then Cancelled, before any array access.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetLiveAuctionBiddersResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Typed completion arguments for GetLiveAuctionCatalogDetails.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLiveAuctionCatalogDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor runs first, so Error, Cancelled and UserState are set before the
        ' array is stored.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetLiveAuctionCatalogDetailsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts the first element to GetLiveAuctionCatalogDetailsResponseType.
            Return CType(Me.results(0),GetLiveAuctionCatalogDetailsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetMemberMessages.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMemberMessagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetMemberMessagesResponseType
        Get
            ' Stops the array from being read at all when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetMemberMessagesResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose Result is a GetMyMessagesResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMyMessagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetMyMessagesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads slot 0, and a Nothing array throws NullReferenceException.
            Return CType(Me.results(0),GetMyMessagesResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose reply type is named on the Result property below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMyeBayCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetMyeBayResponseType
        Get
            ' Same guard-then-cast order as the other classes. Swapping the two lines would let a
            ' failed call's array be indexed.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetMyeBayResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose reply type is declared on the Result property below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMyeBayBuyingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetMyeBayBuyingResponseType
        Get
            ' Throws for failed or cancelled calls before the cast.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetMyeBayBuyingResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments with the same structure as the rest of the classes here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMyeBayRemindersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw return values as received by the constructor.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetMyeBayRemindersResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts index 0, and an empty array throws IndexOutOfRangeException.
            Return CType(Me.results(0),GetMyeBayRemindersResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments that add only Result on top of the base class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMyeBaySellingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetMyeBaySellingResponseType
        Get
            ' The guard runs first so that Error and Cancelled take priority over the payload.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetMyeBaySellingResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetNotificationPreferences.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetNotificationPreferencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference is kept as given.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetNotificationPreferencesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the GetNotificationPreferencesResponseType at index 0.
            Return CType(Me.results(0),GetNotificationPreferencesResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetNotificationsUsage.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetNotificationsUsageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetNotificationsUsageResponseType
        Get
            ' Throws TargetInvocationException when Error is set, and InvalidOperationException
            ' when only Cancelled is set.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetNotificationsUsageResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose Result is a GetOrderTransactionsResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOrderTransactionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No copy is made, so the creator of the array still shares it.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetOrderTransactionsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast of the first return value.
            Return CType(Me.results(0),GetOrderTransactionsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetOrders.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOrdersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetOrdersResponseType
        Get
            ' Each Result access repeats the guard and the cast, so callers who need the value
            ' several times can store it once.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetOrdersResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetPictureManagerDetails.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPictureManagerDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetPictureManagerDetailsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as GetPictureManagerDetailsResponseType.
            Return CType(Me.results(0),GetPictureManagerDetailsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetPictureManagerOptions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPictureManagerOptionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetPictureManagerOptionsResponseType
        Get
            ' Handlers should check Error and Cancelled first, since this call throws for either.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetPictureManagerOptionsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetPopularKeywords.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPopularKeywordsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only the reference is stored.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetPopularKeywordsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts index 0 to GetPopularKeywordsResponseType.
            Return CType(Me.results(0),GetPopularKeywordsResponseType)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for GetProductFamilyMembers, the last of the same-shaped classes here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProductFamilyMembersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw results, read only at index 0 by Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetProductFamilyMembersResponseType
        Get
            ' The guard runs before the cast, with the error checked before cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns GetProductFamilyMembersResponseType. A Nothing array, an empty array or an
            ' unconvertible element each throw here.
            Return CType(Me.results(0),GetProductFamilyMembersResponseType)
        End Get
    End Property
End Class
