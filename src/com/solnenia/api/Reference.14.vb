' Hands the outcome of each asynchronous service call to its completion handler. Each class wraps
' an Object array of results together with the error, the cancellation flag and the caller state,
' which it passes to AsyncCompletedEventArgs. Code in the same assembly creates one instance when
' a call finishes, and the handler then reads Result. Result calls RaiseExceptionIfNecessary
' first, so a failed or cancelled call throws instead of returning. Only when neither applies is
' element 0 of the array cast to the class's response type. Every class here has this same shape
' and differs only in the response type it casts to.
Option Strict On
Option Explicit On


Namespace com.solnenia.api
    
    ''' <summary>
    ''' Completion data for an asynchronous GetUserPermissions call. The attributes only affect
    ''' tooling. DebuggerStepThrough makes the debugger step over these members, and
    ''' DesignerCategory "code" stops a designer from opening the class as a visual component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUserPermissionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw results of the call. Only index 0 is ever read, and any further elements
        ''' are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can build the event args.
        ''' Callers outside the assembly receive them through a completion event and cannot create
        ''' them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores these three values as Error, Cancelled and UserState.
            ' RaiseExceptionIfNecessary later checks Error and Cancelled.
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is stored, not a copy of the elements. Changes made through
            ' another reference to the same array show up when Result is read.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed access to the response. Example: with results {r}, exception Nothing and cancelled
        ''' False, Result returns r cast to GetUserPermissionsResponse.
        ''' </summary>
        Public ReadOnly Property Result() As GetUserPermissionsResponse
            Get
                ' This check comes before the array is touched. When Error is set, it throws a
                ' TargetInvocationException whose InnerException is the original error. Otherwise,
                ' when Cancelled is True, it throws InvalidOperationException. In both cases the
                ' results array is never indexed, even if it is Nothing.
                Me.RaiseExceptionIfNecessary
                ' Option Strict On forbids an implicit narrowing from Object, so the explicit
                ' CType is needed. A Nothing element gives Nothing, and an element of another type
                ' raises InvalidCastException.
                Return CType(Me.results(0),GetUserPermissionsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous ChangeOrderStatus call. It has the same structure as the
    ''' permissions class above, but Result yields a ChangeOrderStatusResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangeOrderStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A handler can read the inherited UserState to tell which of several overlapping
        ''' ChangeOrderStatus calls finished. UserState holds whatever object was supplied at
        ''' construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ChangeOrderStatusResponse
            Get
                ' Reading Result repeats the check on every access. A failed call therefore throws
                ' each time Result is read, not just the first time.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ChangeOrderStatusResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous ChangeAutoOrderStatus call. Result casts element 0 to
    ''' ChangeAutoOrderStatusResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangeAutoOrderStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ChangeAutoOrderStatusResponse
            Get
                ' A handler that wants to avoid exceptions should test Error and Cancelled before
                ' reading this property, because this line throws whenever either is set.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ChangeAutoOrderStatusResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetShipMethods call. Result returns a
    ''' GetShipMethodsResponse once the error and cancellation checks pass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetShipMethodsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetShipMethodsResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: with results {Nothing}, no error and not cancelled, this returns
                ' Nothing rather than throwing, so callers must handle a missing response.
                Return CType(Me.results(0),GetShipMethodsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetOrders call. The single response object is found at
    ''' index 0 of the stored array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stays as given by the constructor. Nothing in the class reassigns it afterwards.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetOrdersResponse
            Get
                ' The error check takes precedence over the cancellation check. If a call has both
                ' an Error and Cancelled True, a TargetInvocationException is raised, not
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetOrdersResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetOrderTotals call. Result casts to
    ''' GetOrderTotalsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOrderTotalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetOrderTotalsResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' If element 0 holds an object of another response type, such as a
                ' GetOrdersResponse, the CType raises InvalidCastException. It does not convert
                ' the object.
                Return CType(Me.results(0),GetOrderTotalsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetAutoOrders call. Result casts to
    ''' GetAutoOrdersResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAutoOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results argument may be Nothing when the call failed or was cancelled. That is
        ''' harmless, because Result throws before indexing in those cases.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetAutoOrdersResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetAutoOrdersResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous UpdateCustomer call. Result yields an
    ''' UpdateCustomerResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdateCustomerResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: if the array passed in was empty, with no error and no cancellation,
                ' indexing 0 raises IndexOutOfRangeException here.
                Return CType(Me.results(0),UpdateCustomerResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous UpdateOrder call. Result casts element 0 to
    ''' UpdateOrderResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdateOrderResponse
            Get
                ' Because of DebuggerStepThrough, an exception thrown here surfaces in the
                ' debugger at the caller's line rather than inside this getter.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdateOrderResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous ChangeOrderStatusBatch call. Result yields a
    ''' ChangeOrderStatusBatchResponse, one object for the whole batch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangeOrderStatusBatchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ChangeOrderStatusBatchResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast only succeeds for a ChangeOrderStatusBatchResponse or a subclass of it.
                ' A ChangeOrderStatusResponse for a single order would fail the cast.
                Return CType(Me.results(0),ChangeOrderStatusBatchResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous MergeCustomer call. Result casts to
    ''' MergeCustomerResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MergeCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception is kept as is and exposed through the inherited Error property. Result
        ''' wraps it only when it throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MergeCustomerResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),MergeCustomerResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous PlaceEnrollerNode call. Result yields a
    ''' PlaceEnrollerNodeResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PlaceEnrollerNodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PlaceEnrollerNodeResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The property is ReadOnly, and there is no setter for the array. The response a
                ' handler sees is fixed once the object is built.
                Return CType(Me.results(0),PlaceEnrollerNodeResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous PlaceStackNode call. Result casts element 0 to
    ''' PlaceStackNodeResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PlaceStackNodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PlaceStackNodeResponse
            Get
                ' Example: when cancelled is True and exception is Nothing, this throws
                ' InvalidOperationException, and the cast on the next line is never reached.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PlaceStackNodeResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous PlaceUniLevelNode call. Result yields a
    ''' PlaceUniLevelNodeResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PlaceUniLevelNodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PlaceUniLevelNodeResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PlaceUniLevelNodeResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous PlaceBinaryNode call. Result casts to
    ''' PlaceBinaryNodeResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PlaceBinaryNodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PlaceBinaryNodeResponse
            Get
                ' To get at the underlying failure from the thrown TargetInvocationException, read
                ' its InnerException, or read Error directly before touching Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PlaceBinaryNodeResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetBinaryPreference call. Result yields a
    ''' GetBinaryPreferenceResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBinaryPreferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetBinaryPreferenceResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBinaryPreferenceResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous SetBinaryPreference call. It pairs with the Get class
    ''' above but casts to its own SetBinaryPreferenceResponse type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetBinaryPreferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SetBinaryPreferenceResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SetBinaryPreferenceResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous PlaceMatrixNode call. Result casts element 0 to
    ''' PlaceMatrixNodeResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PlaceMatrixNodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' All four arguments are used at once. Three go to the base constructor, and the array is
        ''' kept here for Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PlaceMatrixNodeResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PlaceMatrixNodeResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetCountryRegions call. Result yields a
    ''' GetCountryRegionsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCountryRegionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetCountryRegionsResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results {resp, extra} with no error returns resp. The second element
                ' plays no part.
                Return CType(Me.results(0),GetCountryRegionsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetDownline call. Result casts to GetDownlineResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDownlineCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetDownlineResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetDownlineResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetUpline call. Result casts to GetUplineResponse, a
    ''' different type from the downline class above, so the two cannot be swapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUplineCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetUplineResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetUplineResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous DequeueCustomerEvents call. Result yields a
    ''' DequeueCustomerEventsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DequeueCustomerEventsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DequeueCustomerEventsResponse
            Get
                ' Reading Result has no side effects beyond the check and the cast. It can be read
                ' any number of times and returns the same object each time.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DequeueCustomerEventsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous CreatePointTransaction call. Result casts to
    ''' CreatePointTransactionResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreatePointTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CreatePointTransactionResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CreatePointTransactionResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetPointAccount call. Result yields a
    ''' GetPointAccountResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPointAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Declared as Object elements so a single constructor signature can carry any response.
        ''' The type is only fixed by the cast in Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetPointAccountResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetPointAccountResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetSubscription call. Result casts element 0 to
    ''' GetSubscriptionResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSubscriptionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetSubscriptionResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetSubscriptionResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous Validate call. Result yields a ValidateResponse after
    ''' the error and cancellation checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ValidateResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ValidateResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous VerifyAddress call. Result casts to
    ''' VerifyAddressResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VerifyAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VerifyAddressResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),VerifyAddressResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous OptOutEmail call. Result yields an OptOutEmailResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OptOutEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OptOutEmailResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),OptOutEmailResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous OptOutSms call. Result casts to OptOutSmsResponse,
    ''' separate from the email variant above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OptOutSmsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OptOutSmsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),OptOutSmsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetShoppingCart call. Result yields a
    ''' GetShoppingCartResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetShoppingCartCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetShoppingCartResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetShoppingCartResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetWarehouses call. Result casts element 0 to
    ''' GetWarehousesResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetWarehousesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetWarehousesResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetWarehousesResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetSession call. Result yields a GetSessionResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSessionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetSessionResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetSessionResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous SetSession call. Result casts to SetSessionResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetSessionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SetSessionResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SetSessionResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetItems call. Result yields a GetItemsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetItemsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetItemsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetItemsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetCompanyLanguages call. Its Result is typed as
    ''' GetLanguagesResponse, not a type named after the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCompanyLanguagesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetLanguagesResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a GetLanguagesResponse. The cast fails for any type named
                ' after GetCompanyLanguages.
                Return CType(Me.results(0),GetLanguagesResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous CreateWebCategory call. Result casts to
    ''' CreateWebCategoryResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateWebCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CreateWebCategoryResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CreateWebCategoryResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous UpdateWebCategory call. Result yields an
    ''' UpdateWebCategoryResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateWebCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdateWebCategoryResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdateWebCategoryResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous DeleteWebCategory call. Result casts to
    ''' DeleteWebCategoryResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteWebCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DeleteWebCategoryResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteWebCategoryResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous AddProductsToCategory call. Result yields an
    ''' AddProductsToCategoryResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddProductsToCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AddProductsToCategoryResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddProductsToCategoryResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous DeleteProductFromCategory call. Result casts to
    ''' DeleteProductFromCategoryResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteProductFromCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DeleteProductFromCategoryResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteProductFromCategoryResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetCompanyNews call. Result yields a
    ''' GetCompanyNewsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCompanyNewsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetCompanyNewsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetCompanyNewsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous GetCompanyNewsItem call. Result casts to
    ''' GetCompanyNewsItemResponse, a distinct type from the list response of the class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCompanyNewsItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetCompanyNewsItemResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Same contract as every Result getter here: it throws on error or cancellation,
                ' otherwise it returns element 0 cast to the response type, or Nothing if that
                ' element is Nothing.
                Return CType(Me.results(0),GetCompanyNewsItemResponse)
            End Get
        End Property
    End Class
    
End Namespace
