' Each class wraps the outcome of one asynchronous web-service call for that operation's
' completion event, and every class follows the same pattern. The constructor hands the exception,
' the cancellation flag and the caller's state to AsyncCompletedEventArgs, and it keeps the
' results array as it was given. The Result property first calls RaiseExceptionIfNecessary, so a
' failed or cancelled call throws there. Only after that check does Result cast element 0 of the
' array to the operation's response type. The classes share no state, so a handler should test
' Error and Cancelled before reading Result, or be ready to catch what Result throws.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The attributes carry metadata only. They name the producing tool, make the debugger step over
''' these members rather than into them, and let design tools open the class as code rather than in
''' a designer. None of them changes behaviour at run time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProductFinderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the results array exactly as the constructor received it. Only element 0 is ever read,
    ''' by Result, and any further elements are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to code in the same assembly, so handlers elsewhere receive these
    ''' objects but cannot create them. The four arguments map one to one onto what the completion
    ''' event reports.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores exception, cancelled and userState and exposes them as Error,
        ' Cancelled and UserState. RaiseExceptionIfNecessary later uses the first two to decide
        ' whether Result may be read.
        MyBase.New(exception, cancelled, userState)
        ' Arrays are reference types, so this keeps the caller's array rather than a copy. If
        ' element 0 is changed through another reference after construction, Result sees the new
        ' value.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetProductFinderResponseType
        Get
            ' Throws before the array is touched. When Error is set it throws a
            ' TargetInvocationException with the stored exception as InnerException; otherwise,
            ' when Cancelled is True, it throws an InvalidOperationException. Error is tested
            ' first, so a call that both failed and was cancelled reports the failure.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {r} with r a GetProductFinderResponseType, exception Nothing and
            ' cancelled False returns r. An empty array throws IndexOutOfRangeException here, and
            ' an element of another type throws InvalidCastException.
            Return CType(Me.results(0),GetProductFinderResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProductFinderXSLCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The userState argument is passed on untouched, so a handler shared by several
    ''' GetProductFinderXSL calls can use UserState to tell which request finished.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetProductFinderXSLResponseType
        Get
            ' Because the check comes before the cast, a failed request surfaces as its wrapped
            ' exception rather than as an indexing or cast error from an array that may not hold a
            ' response.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetProductFinderXSLResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProductSearchPageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single-slot store for the search page response. The class never writes to it after
    ''' construction and exposes no setter.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetProductSearchPageResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing array reaches this line only when the call neither failed nor was
            ' cancelled. Indexing it then throws NullReferenceException rather than returning
            ' Nothing.
            Return CType(Me.results(0),GetProductSearchPageResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProductSearchResultsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' MyBase.New must run first in a VB constructor, so the base outcome values are set before the
    ''' results reference is stored.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetProductSearchResultsResponseType
        Get
            ' Each read of Result repeats this check and the cast, and nothing is cached. Reading
            ' it twice after a failure therefore throws twice.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetProductSearchResultsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProductSellingPagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Example: New({pages}, Nothing, False, token) yields Error = Nothing, Cancelled = False and
    ''' UserState = token, and Result then returns pages.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetProductSellingPagesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Option Strict Off does not relax this cast, so an element that is not a
            ' GetProductSellingPagesResponseType still throws InvalidCastException.
            Return CType(Me.results(0),GetProductSellingPagesResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPromotionRulesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the response array for the promotion rules call. Its length is not checked at
    ''' construction, only when Result indexes element 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetPromotionRulesResponseType
        Get
            ' When cancelled is True and exception is Nothing, this throws
            ' InvalidOperationException even if element 0 holds a complete response. A cancelled
            ' call therefore never yields a result through this property.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetPromotionRulesResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRecommendationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' No argument is validated here. A Nothing results array or a Nothing exception is accepted
    ''' and matters only once Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetRecommendationsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 converted to GetRecommendationsResponseType. Only a call that
            ' finished without error or cancellation gets past the check above, so testing Error
            ' and Cancelled first avoids the exception.
            Return CType(Me.results(0),GetRecommendationsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetReturnURLCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Has the same four-argument shape as every class in the file, with the response placed at
    ''' index 0 of the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetReturnURLResponseType
        Get
            ' Example: exception = ex with cancelled = False gives a TargetInvocationException
            ' whose InnerException is ex. The handler can reach the original error through that
            ' property or directly through Error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetReturnURLResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRuNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reference to the array passed in. Result treats index 0 as the GetRuNameResponseType value.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetRuNameResponseType
        Get
            ' Because DebuggerStepThrough is on the class, stepping into Result goes past this
            ' check. Any exception it throws still propagates to the caller as usual.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetRuNameResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSearchResultsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outcome and the payload side by side. Neither is examined until Result is read,
    ''' so construction order has no effect on what Result reports.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetSearchResultsResponseType
        Get
            ' A call that completed without error and was not cancelled passes straight through.
            ' Only then is GetSearchResultsResponseType extracted from slot 0.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetSearchResultsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSearchResultsExpressCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is whatever object was attached to the request, possibly Nothing. The base stores
    ''' it, and this class never inspects it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetSearchResultsExpressResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' If the array holds a response from a different operation, this cast fails with
            ' InvalidCastException. Each class here accepts only its own response type.
            Return CType(Me.results(0),GetSearchResultsExpressResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSellerEventsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored without copying or checking. Result expects a GetSellerEventsResponseType at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetSellerEventsResponseType
        Get
            ' An error reported for the seller events call becomes a TargetInvocationException
            ' here. The original exception must be taken from InnerException or from Error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetSellerEventsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSellerListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Taking a raw Object array keeps the constructor signature identical across all these
    ''' classes. The typed view exists only in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetSellerListResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {} (length 0), with no error and no cancellation, throws
            ' IndexOutOfRangeException. The check passes, but index 0 does not exist.
            Return CType(Me.results(0),GetSellerListResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSellerPaymentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base records cancellation. A True value here makes every later Result read throw,
    ''' whatever the array holds.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetSellerPaymentsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' The conversion to GetSellerPaymentsResponseType happens on each read, not at
            ' construction. A bad element therefore goes unnoticed until a handler asks for
            ' Result.
            Return CType(Me.results(0),GetSellerPaymentsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSellerTransactionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result is the only public member the class declares itself, and the only reader of this
    ''' field. Error, Cancelled and UserState come from the base.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetSellerTransactionsResponseType
        Get
            ' Handlers that expect cancellation can test Cancelled first and skip Result entirely,
            ' which avoids the InvalidOperationException raised here.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetSellerTransactionsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStoreCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The constructor only stores its arguments. All failure handling is deferred to the property.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetStoreResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the GetStoreResponseType from slot 0 once the outcome check has passed.
            Return CType(Me.results(0),GetStoreResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStoreCategoryUpdateStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base receives the outcome, and this class keeps only the payload array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetStoreCategoryUpdateStatusResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: a cancelled status request with results = {status} throws
            ' InvalidOperationException on the line above, so status is never returned through
            ' Result.
            Return CType(Me.results(0),GetStoreCategoryUpdateStatusResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStoreCustomPageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds whatever array was passed in, including Nothing. A Nothing value fails only when
    ''' Result gets past its check.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetStoreCustomPageResponseType
        Get
            ' Raises a stored failure as a TargetInvocationException before the custom page
            ' response array is used at all.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetStoreCustomPageResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStoreOptionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend access means code in another assembly cannot call this constructor. It can only read
    ''' the four values through the public members.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetStoreOptionsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts element 0 to GetStoreOptionsResponseType. A Nothing results array throws
            ' NullReferenceException here, not in the constructor.
            Return CType(Me.results(0),GetStoreOptionsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStorePreferencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Example: New({prefs}, Nothing, True, Nothing) records a cancellation with no user state.
    ''' Cancelled is then True, and Result will throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetStorePreferencesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Reached only after the check clears, so the preferences response is returned only
            ' for a call that finished without error or cancellation.
            Return CType(Me.results(0),GetStorePreferencesResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSuggestedCategoriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Payload array for the suggested categories call. Result reads it only on demand.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetSuggestedCategoriesResponseType
        Get
            ' Any error from the suggested categories request reaches a completion handler as an
            ' exception thrown from this line when it reads Result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetSuggestedCategoriesResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTaxTableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The parameters arrive already separated: the payload array for Result, and the exception,
    ''' cancellation flag and state for the base.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetTaxTableResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Only slot 0 is indexed. Values in any later slots cannot be reached through this
            ' class.
            Return CType(Me.results(0),GetTaxTableResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Construction cannot fail for any argument values, because nothing is dereferenced or
    ''' converted here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetUserResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: exception = Nothing, cancelled = False and results = {user} returns user as
            ' a GetUserResponseType. With results = {someOtherObject}, the cast throws
            ' InvalidCastException.
            Return CType(Me.results(0),GetUserResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserContactDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Error, Cancelled and UserState are fixed by this call. The base exposes them as read-only,
    ''' so they cannot change later.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetUserContactDetailsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' The contact details response comes back through slot 0, after the outcome check.
            Return CType(Me.results(0),GetUserContactDetailsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserDisputesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept private, so callers can reach the disputes response only through the checked path in
    ''' Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetUserDisputesResponseType
        Get
            ' Stops a handler from reading the array at all after a failure or cancellation,
            ' because it throws first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetUserDisputesResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserPreferencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The cancellation flag and the exception are independent inputs. Both may be set, and the
    ''' error then takes precedence when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetUserPreferencesResponseType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetUserPreferencesResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVeROReasonCodeDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Passes the outcome on and keeps the payload exactly as received, without checking either.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetVeROReasonCodeDetailsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: exception = ex together with cancelled = True raises a
            ' TargetInvocationException wrapping ex, not an InvalidOperationException, because the
            ' error test runs first.
            Return CType(Me.results(0),GetVeROReasonCodeDetailsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVeROReportStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Refers to the caller's own array. Replacing index 0 in that array after construction changes
    ''' what Result returns.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetVeROReportStatusResponseType
        Get
            ' This check looks only at Error and Cancelled, never at the payload. A successful
            ' call with a missing slot 0 still fails on the next line.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetVeROReportStatusResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetWantItNowPostCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Hands the three outcome values to AsyncCompletedEventArgs, so handlers can use its standard
    ''' Error, Cancelled and UserState members.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetWantItNowPostResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts the stored object to GetWantItNowPostResponseType. Only an object of that
            ' type, or of a type derived from it, passes.
            Return CType(Me.results(0),GetWantItNowPostResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetWantItNowSearchResultsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Accepts the search results payload untyped. The typed view is produced only when Result is
    ''' read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetWantItNowSearchResultsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' A handler can read Result inside a Try block and catch the TargetInvocationException
            ' or InvalidOperationException raised above, instead of checking Error and Cancelled
            ' first.
            Return CType(Me.results(0),GetWantItNowSearchResultsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GeteBayDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' No defaults are applied to the arguments, so a Nothing userState stays Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GeteBayDetailsResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the details response from index 0 only after the outcome check.
            Return CType(Me.results(0),GeteBayDetailsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GeteBayOfficialTimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Error and Cancelled are read only when Result is called, never at construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GeteBayOfficialTimeResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {t}, with t of the official time response type and no error or
            ' cancellation, returns t on every read.
            Return CType(Me.results(0),GeteBayOfficialTimeResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class IssueRefundCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the refund response array. The class itself assigns it only in the constructor.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As IssueRefundResponseType
        Get
            ' A refund call that reported an error throws here, so a handler never receives a
            ' refund response from that call.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),IssueRefundResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LeaveFeedbackCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can call this constructor. Each value passes straight through
    ''' without change.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As LeaveFeedbackResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' A wrong element type surfaces as InvalidCastException at this line, even with Option
            ' Strict Off.
            Return CType(Me.results(0),LeaveFeedbackResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PlaceOfferCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The payload and the outcome are bound together here. Afterwards the class offers no way to
    ''' change either, apart from edits made to the array's contents through another reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PlaceOfferResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' The offer response is returned from slot 0 only after the base confirms there was
            ' neither an error nor a cancellation.
            Return CType(Me.results(0),PlaceOfferResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RelistItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private array reference that backs the relist result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As RelistItemResponseType
        Get
            ' Example: New({r}, Nothing, True, s) makes Result throw InvalidOperationException
            ' here, even though r was supplied.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),RelistItemResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveFromWatchListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Nothing in the constructor depends on the response type. Only Result ties this class to
    ''' RemoveFromWatchListResponseType.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As RemoveFromWatchListResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' After a clean outcome, an empty array fails at this index with
            ' IndexOutOfRangeException, and a Nothing array with NullReferenceException.
            Return CType(Me.results(0),RemoveFromWatchListResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RespondToBestOfferCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' UserState later returns this userState unchanged, so a handler can match the reply to the
    ''' best offer request it belongs to.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As RespondToBestOfferResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the best offer response only after the outcome check passes.
            Return CType(Me.results(0),RespondToBestOfferResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RespondToFeedbackCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores its arguments without validation. The array is dereferenced only later, in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As RespondToFeedbackResponseType
        Get
            ' Throws for a failed or cancelled feedback reply before the array is indexed.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),RespondToFeedbackResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RespondToWantItNowPostCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Records the outcome of the Want It Now reply in the base and keeps the payload array for
    ''' Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As RespondToWantItNowPostResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the reply response cast from slot 0, so the caller gets the typed
            ' RespondToWantItNowPostResponseType rather than an Object.
            Return CType(Me.results(0),RespondToWantItNowPostResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReviseCheckoutStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeping the array reference, rather than extracting element 0 here, means a bad payload
        ' is reported only if Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ReviseCheckoutStatusResponseType
        Get
            Me.RaiseExceptionIfNecessary
            ' After the check, element 0 is cast to ReviseCheckoutStatusResponseType and returned.
            ' A wrong type, an empty array or a Nothing array instead throws InvalidCastException,
            ' IndexOutOfRangeException or NullReferenceException respectively.
            Return CType(Me.results(0),ReviseCheckoutStatusResponseType)
        End Get
    End Property
End Class
