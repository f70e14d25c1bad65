' Carries the outcome of asynchronous service calls back to whoever subscribed to them. Each
' operation has a handler delegate with the usual (sender, e) signature, and the operations from
' AddDispute through GetAllBidders also get an event-args class here. Each of those classes
' derives from AsyncCompletedEventArgs, so the error, the cancellation flag and the caller's user
' state live in the base class, while the raw results array is kept in a private field. The code
' that raises the event builds the args through the Friend constructor. The handler then reads
' Result, which rethrows any recorded failure before it casts the array's first element to the
' operation's response type. The delegates after GetAllBidders only fix the handler signature for
' their own operations' args types.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddDisputeCompletedEventHandler(ByVal sender As Object, ByVal e As AddDisputeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddDisputeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw output of the AddDispute call as an untyped array; only element 0 is ever read, through
    ''' Result. The array reference is stored as given, so later changes the creator makes to it
    ''' show through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend keeps construction inside this assembly, so outside handlers can only read the args
    ''' and never fabricate them. When the call succeeds, exception is Nothing and cancelled is
    ''' False; when it fails, exception holds the failure and results may be meaningless.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires MyBase.New to be the first statement of the constructor, so the base class
        ' records exception, cancelled and userState before the results are stored. Those values
        ' later drive Error, Cancelled and UserState, and RaiseExceptionIfNecessary reads them.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddDisputeResponseType
        Get
            ' Throws before the array is touched: if an error was recorded, the base throws a
            ' TargetInvocationException whose InnerException is that error; if the call was
            ' cancelled, it throws InvalidOperationException. This order lets a failed call
            ' surface its real cause instead of an index or cast error on a null or empty array.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off, CType converts the Object element to AddDisputeResponseType
            ' at run time. For example, results = {response} returns response, results = {Nothing}
            ' returns Nothing, and an element of another type throws InvalidCastException. An
            ' empty array throws IndexOutOfRangeException, and a Nothing array throws
            ' NullReferenceException.
            Return CType(Me.results(0),AddDisputeResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddDisputeResponseCompletedEventHandler(ByVal sender As Object, ByVal e As AddDisputeResponseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddDisputeResponseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the AddDisputeResponse call's results exactly as they were handed in. Any elements
    ''' after index 0 are kept but never exposed by this class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same contract as the other args classes: a failed or cancelled call passes its exception or
    ''' cancelled flag here, and Result later turns those into a thrown exception instead of
    ''' returning data.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Forwards the completion status to AsyncCompletedEventArgs first. userState is passed
        ' through untouched, so a caller can use the same token to match this completion to the
        ' call that started it.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddDisputeResponseResponseType
        Get
            ' Guard step. Reading Result after a cancelled AddDisputeResponse call throws
            ' InvalidOperationException, so handlers that may see cancellations should check
            ' e.Cancelled before touching Result.
            Me.RaiseExceptionIfNecessary
            ' The name repeats "Response" because the operation is itself AddDisputeResponse, and
            ' its reply type is AddDisputeResponseResponseType. The cast only checks the element's
            ' run-time type, so a Nothing element passes through as Nothing.
            Return CType(Me.results(0),AddDisputeResponseResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddItemCompletedEventHandler(ByVal sender As Object, ByVal e As AddItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped holder for the AddItem reply. Keeping it as Object() lets one constructor shape
    ''' serve every operation; the typed view exists only in Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The arguments arrive in a fixed order (results, exception, cancelled, userState), and only
    ''' the last three go to the base class. Swapping exception and results at a call site would
    ''' still compile under Option Strict Off and would fail only at run time.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored after the base call, and never changed again in this class, so Result gives the
        ' same answer each time it is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddItemResponseType
        Get
            ' If the AddItem call ended with an error, every read of Result throws again. The
            ' check does not clear the error, so a handler that reads Result twice gets two
            ' exceptions.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as AddItemResponseType. A successful call with results = {reply}
            ' gives back that same reply object, because the conversion is a reference cast and
            ' makes no copy.
            Return CType(Me.results(0),AddItemResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddLiveAuctionItemCompletedEventHandler(ByVal sender As Object, ByVal e As AddLiveAuctionItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddLiveAuctionItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results from the AddLiveAuctionItem call, private so that handlers must go through Result
    ''' and its failure check rather than index the array directly.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructor for the AddLiveAuctionItem completion. A caller that marks cancelled True may
    ''' pass a results array with nothing useful in it, because Result throws before it reads the
    ''' array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array; a Nothing array is accepted here and fails only when Result is
        ' read on a call that neither errored nor was cancelled.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddLiveAuctionItemResponseType
        Get
            ' The base class decides what to throw: a stored error takes precedence over the
            ' cancelled flag, so a call that both failed and was cancelled reports the failure
            ' wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Element 0 becomes AddLiveAuctionItemResponseType. Handlers should expect Nothing if
            ' the service produced no reply object but the call still completed without an error.
            Return CType(Me.results(0),AddLiveAuctionItemResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddMemberMessageAAQToPartnerCompletedEventHandler(ByVal sender As Object, ByVal e As AddMemberMessageAAQToPartnerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddMemberMessageAAQToPartnerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for the AddMemberMessageAAQToPartner operation, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor; the cancelled flag and exception are the only signals the base class
    ''' uses to decide whether Result may return data.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Base initialisation must run first, as MyBase.New is required to be the opening
        ' statement; it also makes UserState available to the handler even when Result would
        ' throw.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddMemberMessageAAQToPartnerResponseType
        Get
            ' Ensures the AddMemberMessageAAQToPartner handler cannot read a result from a call
            ' that failed; inspect e.Error directly to see the failure without catching an
            ' exception.
            Me.RaiseExceptionIfNecessary
            ' Casts to AddMemberMessageAAQToPartnerResponseType. If the array holds a response for
            ' a different operation, the run-time check throws InvalidCastException rather than
            ' returning a wrong-typed object.
            Return CType(Me.results(0),AddMemberMessageAAQToPartnerResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddMemberMessageRTQCompletedEventHandler(ByVal sender As Object, ByVal e As AddMemberMessageRTQCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddMemberMessageRTQCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array behind Result for AddMemberMessageRTQ. The field name matches the constructor
    ''' parameter, so Me is needed to tell them apart in the assignment below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Receives the completion state of an AddMemberMessageRTQ call. Nothing for userState is
    ''' allowed and simply flows through to the base UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Without Me., the assignment would target the parameter itself and leave the field
        ' Nothing, making every successful Result read throw NullReferenceException.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddMemberMessageRTQResponseType
        Get
            ' Called without parentheses, which VB allows for a parameterless Sub. It must stay
            ' ahead of the indexing on the next line to keep failure reporting intact.
            Me.RaiseExceptionIfNecessary
            ' For a successful call, results = {rtqReply} gives rtqReply typed as
            ' AddMemberMessageRTQResponseType; a zero-length array throws IndexOutOfRangeException
            ' here.
            Return CType(Me.results(0),AddMemberMessageRTQResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddMemberMessagesAAQToBidderCompletedEventHandler(ByVal sender As Object, ByVal e As AddMemberMessagesAAQToBidderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddMemberMessagesAAQToBidderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the AddMemberMessagesAAQToBidder results; note the operation name uses "Messages" in
    ''' the plural, unlike the partner variant above, and the types follow that spelling.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only same-assembly code can create this args object, which pairs with the
    ''' AddMemberMessagesAAQToBidderCompletedEventHandler delegate declared just above.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored reference; the class never copies or checks the array's length, so whatever the
        ' creator supplied is what Result later indexes.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddMemberMessagesAAQToBidderResponseType
        Get
            ' A handler that wraps Result in Try should catch TargetInvocationException to see a
            ' failed AddMemberMessagesAAQToBidder call, and unwrap InnerException for the original
            ' error.
            Me.RaiseExceptionIfNecessary
            ' Returns the first element as AddMemberMessagesAAQToBidderResponseType, or Nothing if
            ' that element is Nothing.
            Return CType(Me.results(0),AddMemberMessagesAAQToBidderResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddOrderCompletedEventHandler(ByVal sender As Object, ByVal e As AddOrderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddOrderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private reply storage for AddOrder; the args object exposes no other view of it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Standard completed-args constructor. For a successful AddOrder call, pass the one-element
    ''' reply array with exception Nothing and cancelled False.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Seeds the base class, which makes the object immutable from a handler's view: Error,
        ' Cancelled and UserState have no setters there.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddOrderResponseType
        Get
            ' A cancelled AddOrder call makes this line throw InvalidOperationException, so the
            ' cast below is never reached with an array that may be empty.
            Me.RaiseExceptionIfNecessary
            ' Typed as AddOrderResponseType; a one-element array {orderReply} returns orderReply,
            ' with no copy made.
            Return CType(Me.results(0),AddOrderResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddSecondChanceItemCompletedEventHandler(ByVal sender As Object, ByVal e As AddSecondChanceItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddSecondChanceItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of AddSecondChanceItem, stored untyped until Result casts them.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Captures the outcome of one AddSecondChanceItem call; each completion gets its own args
    ''' instance, so state is not shared between calls.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference, not a copy, is kept.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddSecondChanceItemResponseType
        Get
            ' Rethrows the recorded failure of the AddSecondChanceItem call each time Result is
            ' read, wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 cast to AddSecondChanceItemResponseType; a value of any other
            ' run-time type causes InvalidCastException.
            Return CType(Me.results(0),AddSecondChanceItemResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddToItemDescriptionCompletedEventHandler(ByVal sender As Object, ByVal e As AddToItemDescriptionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddToItemDescriptionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' AddToItemDescription reply holder; the element at index 0 is the only one used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds the completion args for AddToItemDescription; exception and cancelled go to the base,
    ''' results stay here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Assigned last so that the base state is fully set before the object is handed to any
        ' handler.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddToItemDescriptionResponseType
        Get
            ' With exception = Nothing and cancelled = False this does nothing, and control falls
            ' through to the cast; either other state throws.
            Me.RaiseExceptionIfNecessary
            ' Yields AddToItemDescriptionResponseType. A call that succeeded but returned
            ' {Nothing} gives Nothing, not an exception, so handlers should test for it.
            Return CType(Me.results(0),AddToItemDescriptionResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddToWatchListCompletedEventHandler(ByVal sender As Object, ByVal e As AddToWatchListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddToWatchListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stores the AddToWatchList results for typed access through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same four-argument shape as every args class in this file, so all of them can be created by
    ''' the same kind of call site with only the type name changed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The field is written only here; no other member of the class changes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddToWatchListResponseType
        Get
            ' Guard that turns a failed or cancelled AddToWatchList call into an exception on read
            ' rather than a silent Nothing.
            Me.RaiseExceptionIfNecessary
            ' Element 0 as AddToWatchListResponseType; an empty array throws
            ' IndexOutOfRangeException, and a Nothing array throws NullReferenceException.
            Return CType(Me.results(0),AddToWatchListResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub AddTransactionConfirmationItemCompletedEventHandler(ByVal sender As Object, ByVal e As AddTransactionConfirmationItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddTransactionConfirmationItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw results for AddTransactionConfirmationItem.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for the AddTransactionConfirmationItem completion; userState lets the
    ''' handler tell apart several of these calls that are in flight at the same time.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept as passed, so the caller decides the array's length; Result requires at least one
        ' element.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddTransactionConfirmationItemResponseType
        Get
            ' Throws first if the call failed or was cancelled; reading e.Error or e.Cancelled
            ' instead never throws.
            Me.RaiseExceptionIfNecessary
            ' Casts to AddTransactionConfirmationItemResponseType under Option Strict Off, so the
            ' check happens at run time rather than at compile time.
            Return CType(Me.results(0),AddTransactionConfirmationItemResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub ApproveLiveAuctionBiddersCompletedEventHandler(ByVal sender As Object, ByVal e As ApproveLiveAuctionBiddersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ApproveLiveAuctionBiddersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for ApproveLiveAuctionBidders.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Holds one ApproveLiveAuctionBidders outcome; the cancelled flag set here is what later makes
    ''' Result throw InvalidOperationException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the results after the base call, as every args class here does.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ApproveLiveAuctionBiddersResponseType
        Get
            ' Handlers must not assume a reply exists: this check runs before any data is read and
            ' throws for errors and for cancellation.
            Me.RaiseExceptionIfNecessary
            ' First element as ApproveLiveAuctionBiddersResponseType; extra elements are ignored,
            ' so {reply, other} still returns reply.
            Return CType(Me.results(0),ApproveLiveAuctionBiddersResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub CompleteSaleCompletedEventHandler(ByVal sender As Object, ByVal e As CompleteSaleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CompleteSaleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' CompleteSale results, untyped until read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion args for CompleteSale, created only inside this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept, so the args see the same array object the creator built.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CompleteSaleResponseType
        Get
            ' Surfaces a CompleteSale failure as TargetInvocationException; the original exception
            ' is its InnerException and is also available as e.Error.
            Me.RaiseExceptionIfNecessary
            ' Returns CompleteSaleResponseType from index 0, or throws InvalidCastException if the
            ' element is some other type.
            Return CType(Me.results(0),CompleteSaleResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub DeleteMyMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMyMessagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteMyMessagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DeleteMyMessages reply storage.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Records the DeleteMyMessages outcome; exception Nothing with cancelled False is the only
    ''' combination under which Result returns data.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Assigned once and never reassigned.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DeleteMyMessagesResponseType
        Get
            ' Stops a handler from reading the reply of a cancelled or failed DeleteMyMessages
            ' call.
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to DeleteMyMessagesResponseType; a Nothing element yields
            ' Nothing.
            Return CType(Me.results(0),DeleteMyMessagesResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub EndItemCompletedEventHandler(ByVal sender As Object, ByVal e As EndItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EndItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' EndItem results.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Args for an EndItem completion; the parameters follow the same order as the base
    ''' constructor, plus results in front.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference for Result to read later.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EndItemResponseType
        Get
            ' Rethrows on error (wrapped) or on cancellation before the array is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the first element as EndItemResponseType; for results = {endReply} that is
            ' endReply itself.
            Return CType(Me.results(0),EndItemResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub FetchTokenCompletedEventHandler(ByVal sender As Object, ByVal e As FetchTokenCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FetchTokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' FetchToken results, read only through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Captures one FetchToken outcome, with the caller's userState passed to the base unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The only write to the field; Result depends on it holding at least one element after a
        ' successful call.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As FetchTokenResponseType
        Get
            ' A failed FetchToken call throws here each time Result is read, so handlers that only
            ' want the failure should read e.Error instead.
            Me.RaiseExceptionIfNecessary
            ' Casts index 0 to FetchTokenResponseType; Nothing passes through, and any other type
            ' throws InvalidCastException.
            Return CType(Me.results(0),FetchTokenResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetAccountCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holder for the GetAccount reply array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds GetAccount completion args; Friend limits creation to this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference given by the creator, with no length check.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetAccountResponseType
        Get
            ' Must come before the cast: on a cancelled GetAccount call it throws
            ' InvalidOperationException, and on a failed one TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as GetAccountResponseType; a zero-length array throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),GetAccountResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetAdFormatLeadsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAdFormatLeadsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAdFormatLeadsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetAdFormatLeads results.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion args for GetAdFormatLeads; a success passes exception Nothing and cancelled
    ''' False.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored after the base state, as in each args class here.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetAdFormatLeadsResponseType
        Get
            ' Blocks the read when the call errored or was cancelled, so handlers never see a
            ' half-filled reply.
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to GetAdFormatLeadsResponseType, or Nothing if that element is
            ' Nothing.
            Return CType(Me.results(0),GetAdFormatLeadsResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetAllBiddersCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllBiddersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAllBiddersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetAllBidders reply array, the last args field in this file; the delegates that follow only
    ''' declare handler signatures.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for the GetAllBidders completion, same parameter order as the others.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference; Result indexes it only after the failure check passes.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetAllBiddersResponseType
        Get
            ' Rethrows a recorded GetAllBidders failure (wrapped in TargetInvocationException) or
            ' signals cancellation with InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Returns the first element as GetAllBiddersResponseType; with results =
            ' {biddersReply} the handler gets biddersReply back unchanged.
            Return CType(Me.results(0),GetAllBiddersResponseType)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetApiAccessRulesCompletedEventHandler(ByVal sender As Object, ByVal e As GetApiAccessRulesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetAttributesCSCompletedEventHandler(ByVal sender As Object, ByVal e As GetAttributesCSCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetAttributesXSLCompletedEventHandler(ByVal sender As Object, ByVal e As GetAttributesXSLCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetBestOffersCompletedEventHandler(ByVal sender As Object, ByVal e As GetBestOffersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetBidderListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBidderListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCategoriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetCategory2CSCompletedEventHandler(ByVal sender As Object, ByVal e As GetCategory2CSCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetCategory2FinanceOfferCompletedEventHandler(ByVal sender As Object, ByVal e As GetCategory2FinanceOfferCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetCategoryFeaturesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCategoryFeaturesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetCategoryListingsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCategoryListingsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetCategoryMappingsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCategoryMappingsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetChallengeTokenCompletedEventHandler(ByVal sender As Object, ByVal e As GetChallengeTokenCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetCharitiesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCharitiesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetContextualKeywordsCompletedEventHandler(ByVal sender As Object, ByVal e As GetContextualKeywordsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetCrossPromotionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCrossPromotionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetDescriptionTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetDescriptionTemplatesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetDisputeCompletedEventHandler(ByVal sender As Object, ByVal e As GetDisputeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As GetFeedbackCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetFinanceOffersCompletedEventHandler(ByVal sender As Object, ByVal e As GetFinanceOffersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetHighBiddersCompletedEventHandler(ByVal sender As Object, ByVal e As GetHighBiddersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetItemCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetItemRecommendationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemRecommendationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetItemShippingCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemShippingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetItemTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemTransactionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetItemsAwaitingFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemsAwaitingFeedbackCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetLiveAuctionBiddersCompletedEventHandler(ByVal sender As Object, ByVal e As GetLiveAuctionBiddersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetLiveAuctionCatalogDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetLiveAuctionCatalogDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetMemberMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetMemberMessagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetMyMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetMyMessagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetMyeBayCompletedEventHandler(ByVal sender As Object, ByVal e As GetMyeBayCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetMyeBayBuyingCompletedEventHandler(ByVal sender As Object, ByVal e As GetMyeBayBuyingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetMyeBayRemindersCompletedEventHandler(ByVal sender As Object, ByVal e As GetMyeBayRemindersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetMyeBaySellingCompletedEventHandler(ByVal sender As Object, ByVal e As GetMyeBaySellingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetNotificationPreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As GetNotificationPreferencesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetNotificationsUsageCompletedEventHandler(ByVal sender As Object, ByVal e As GetNotificationsUsageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetOrderTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrderTransactionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrdersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetPictureManagerDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPictureManagerDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetPictureManagerOptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPictureManagerOptionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetPopularKeywordsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPopularKeywordsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetProductFamilyMembersCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductFamilyMembersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetProductFinderCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductFinderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetProductFinderXSLCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductFinderXSLCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetProductSearchPageCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductSearchPageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetProductSearchResultsCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductSearchResultsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetProductSellingPagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductSellingPagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetPromotionRulesCompletedEventHandler(ByVal sender As Object, ByVal e As GetPromotionRulesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetRecommendationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRecommendationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetReturnURLCompletedEventHandler(ByVal sender As Object, ByVal e As GetReturnURLCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetRuNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetRuNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetSearchResultsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSearchResultsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetSearchResultsExpressCompletedEventHandler(ByVal sender As Object, ByVal e As GetSearchResultsExpressCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetSellerEventsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSellerEventsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetSellerListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSellerListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetSellerPaymentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSellerPaymentsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetSellerTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSellerTransactionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetStoreCompletedEventHandler(ByVal sender As Object, ByVal e As GetStoreCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetStoreCategoryUpdateStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetStoreCategoryUpdateStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetStoreCustomPageCompletedEventHandler(ByVal sender As Object, ByVal e As GetStoreCustomPageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetStoreOptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetStoreOptionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetStorePreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As GetStorePreferencesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetSuggestedCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSuggestedCategoriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetTaxTableCompletedEventHandler(ByVal sender As Object, ByVal e As GetTaxTableCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetUserCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetUserContactDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserContactDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetUserDisputesCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserDisputesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetUserPreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserPreferencesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetVeROReasonCodeDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetVeROReasonCodeDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetVeROReportStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetVeROReportStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetWantItNowPostCompletedEventHandler(ByVal sender As Object, ByVal e As GetWantItNowPostCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetWantItNowSearchResultsCompletedEventHandler(ByVal sender As Object, ByVal e As GetWantItNowSearchResultsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GeteBayDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GeteBayDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GeteBayOfficialTimeCompletedEventHandler(ByVal sender As Object, ByVal e As GeteBayOfficialTimeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub IssueRefundCompletedEventHandler(ByVal sender As Object, ByVal e As IssueRefundCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub LeaveFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As LeaveFeedbackCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub PlaceOfferCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceOfferCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub RelistItemCompletedEventHandler(ByVal sender As Object, ByVal e As RelistItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub RemoveFromWatchListCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveFromWatchListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub RespondToBestOfferCompletedEventHandler(ByVal sender As Object, ByVal e As RespondToBestOfferCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub RespondToFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As RespondToFeedbackCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub RespondToWantItNowPostCompletedEventHandler(ByVal sender As Object, ByVal e As RespondToWantItNowPostCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub ReviseCheckoutStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ReviseCheckoutStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub ReviseItemCompletedEventHandler(ByVal sender As Object, ByVal e As ReviseItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub ReviseLiveAuctionItemCompletedEventHandler(ByVal sender As Object, ByVal e As ReviseLiveAuctionItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub ReviseMyMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As ReviseMyMessagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub ReviseMyMessagesFoldersCompletedEventHandler(ByVal sender As Object, ByVal e As ReviseMyMessagesFoldersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SellerReverseDisputeCompletedEventHandler(ByVal sender As Object, ByVal e As SellerReverseDisputeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SendInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As SendInvoiceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SetNotificationPreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As SetNotificationPreferencesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SetPictureManagerDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As SetPictureManagerDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SetPromotionRulesCompletedEventHandler(ByVal sender As Object, ByVal e As SetPromotionRulesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SetReturnURLCompletedEventHandler(ByVal sender As Object, ByVal e As SetReturnURLCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SetStoreCompletedEventHandler(ByVal sender As Object, ByVal e As SetStoreCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SetStoreCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As SetStoreCategoriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SetStoreCustomPageCompletedEventHandler(ByVal sender As Object, ByVal e As SetStoreCustomPageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SetStorePreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As SetStorePreferencesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SetTaxTableCompletedEventHandler(ByVal sender As Object, ByVal e As SetTaxTableCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SetUserNotesCompletedEventHandler(ByVal sender As Object, ByVal e As SetUserNotesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SetUserPreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As SetUserPreferencesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub ValidateChallengeInputCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateChallengeInputCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub ValidateTestUserRegistrationCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateTestUserRegistrationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub VeROReportItemsCompletedEventHandler(ByVal sender As Object, ByVal e As VeROReportItemsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub VerifyAddItemCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyAddItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub VerifyAddSecondChanceItemCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyAddSecondChanceItemCompletedEventArgs)
