' Each class below carries the outcome of one asynchronous service call to its completion handler.
' The constructor passes the exception, the cancellation flag and the caller's token to
' AsyncCompletedEventArgs and keeps the raw result array. The typed Result property first calls
' RaiseExceptionIfNecessary, which throws if the call failed or was cancelled, and only then casts
' element 0 to that operation's response type. Some operations share a response type, so different
' event-args classes can return the same Result type. Option Strict On is why every read from the
' Object array needs an explicit CType.
Option Strict On
Option Explicit On


Namespace com.solnenia.api
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPartyGuestsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array for the AddPartyGuests call. Only index 0 is ever read, by Result. Any
        ''' extra elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can build these args. Results
        ''' carries the reply, exception carries the failure, and userState is the caller's token
        ''' handed back unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState. They back Error, Cancelled
            ' and UserState, and they decide whether RaiseExceptionIfNecessary throws.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is stored as given, not copied. If code later changes that same
            ' array, the change shows through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AddPartyGuestsResponse
            Get
                ' Throws before the array is touched. A failed call gives a
                ' TargetInvocationException that wraps Error, and a cancelled call gives an
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' With results = {response}, returns that AddPartyGuestsResponse. A Nothing
                ' element yields Nothing, and an object of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),AddPartyGuestsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AdjustInventoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the AdjustInventory reply in slot 0. It is left unread when the call failed or was
        ''' cancelled.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference, with no length check. An empty or Nothing array only
            ' fails later, when Result reads it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AdjustInventoryResponse
            Get
                ' The guard comes first, so a handler that reads Result without checking Error or
                ' Cancelled gets the exception instead of a half-filled reply.
                Me.RaiseExceptionIfNecessary
                ' Explicit CType is needed under Option Strict On because the array is typed
                ' Object.
                Return CType(Me.results(0),AdjustInventoryResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AppendCustomerNotesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the AppendCustomerNotes reply once the call succeeds.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The same four values as every class here. Only results is specific to this operation;
        ''' the rest go to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AppendCustomerNotesResponse
            Get
                ' If Error is set, reading Result rethrows it wrapped. Wrap the read in Try/Catch
                ' or check e.Error first.
                Me.RaiseExceptionIfNecessary
                ' When results is Nothing on a successful call, this indexing throws
                ' NullReferenceException, and an empty array throws IndexOutOfRangeException.
                Return CType(Me.results(0),AppendCustomerNotesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthenticateCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for AuthenticateCustomer. Element 0 is cast to AuthenticateCustomerResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Cancelled = True here makes every later read of Result throw
            ' InvalidOperationException, whatever results holds.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AuthenticateCustomerResponse
            Get
                ' The check runs on every read, not once, so each access of Result repeats both
                ' the guard and the cast.
                Me.RaiseExceptionIfNecessary
                ' Repeated reads return the same object from slot 0; nothing new is created per
                ' read.
                Return CType(Me.results(0),AuthenticateCustomerResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthenticateUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for the AuthenticateUser call, read only through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState is handed to the base class untouched. It lets a handler match this
            ' completion to the call that started it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AuthenticateUserResponse
            Get
                ' Both failure and cancellation are checked before the cast, so the cast only ever
                ' sees a completed call's array.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to AuthenticateUserResponse. Any other element type raises
                ' InvalidCastException.
                Return CType(Me.results(0),AuthenticateUserResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthorizeOnlyCreditCardTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the AuthorizeOnlyCreditCardToken reply. Its type is shared with the OnFile variant
        ''' below.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor must run first; it records the state that Result's guard
            ' inspects.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AuthorizeOnlyCreditCardResponse
            Get
                ' A cancelled AuthorizeOnlyCreditCardToken call makes this line throw
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Returns AuthorizeOnlyCreditCardResponse, the same type as
                ' AuthorizeOnlyCreditCardTokenOnFileCompletedEventArgs, so both handlers can share
                ' code that reads it.
                Return CType(Me.results(0),AuthorizeOnlyCreditCardResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthorizeOnlyCreditCardTokenOnFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array for the AuthorizeOnlyCreditCardTokenOnFile call. Slot 0 holds an
        ''' AuthorizeOnlyCreditCardResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without a copy; the args object and whoever built the array share it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AuthorizeOnlyCreditCardResponse
            Get
                ' A failed call surfaces here as a TargetInvocationException whose InnerException
                ' is the original error.
                Me.RaiseExceptionIfNecessary
                ' The cast target matches the token variant above, not a type of its own.
                Return CType(Me.results(0),AuthorizeOnlyCreditCardResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculateOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for CalculateOrder. Index 0 is the only position read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Nothing checks that results has at least one element. That holds only if the caller
            ' fills slot 0 on success.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CalculateOrderResponse
            Get
                ' Guard before data: with Error set, the CalculateOrderResponse is never read.
                Me.RaiseExceptionIfNecessary
                ' Unboxes slot 0 into CalculateOrderResponse. A Nothing slot returns Nothing
                ' without an error.
                Return CType(Me.results(0),CalculateOrderResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeCreditCardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the ChargeCreditCard reply, a ChargeCreditCardResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Four other charge classes below keep the same kind of array with the same response
            ' type.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChargeCreditCardResponse
            Get
                ' If the charge call was cancelled, Result throws rather than returning a stale or
                ' empty response.
                Me.RaiseExceptionIfNecessary
                ' ChargeCreditCardResponse is shared by ChargeCreditCard, its OnFile, Token and
                ' TokenOnFile forms, and ChargePriorAuthorization.
                Return CType(Me.results(0),ChargeCreditCardResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeCreditCardOnFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for ChargeCreditCardOnFile, typed as ChargeCreditCardResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes failure and cancellation to AsyncCompletedEventArgs, which owns them from
            ' here on.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChargeCreditCardResponse
            Get
                ' Checking Error here keeps a failed card charge from being read as a success.
                Me.RaiseExceptionIfNecessary
                ' The same cast as ChargeCreditCard, so one handler routine can process either
                ' completion's Result.
                Return CType(Me.results(0),ChargeCreditCardResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeCreditCardTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array for ChargeCreditCardToken. Element 0 holds the ChargeCreditCardResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No defensive copy is made; mutating the source array afterwards changes what Result
            ' returns.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChargeCreditCardResponse
            Get
                ' Throws InvalidOperationException for a cancelled token charge before any cast
                ' happens.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing} on success returns Nothing here, not an exception.
                Return CType(Me.results(0),ChargeCreditCardResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeCreditCardTokenOnFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply holder for ChargeCreditCardTokenOnFile.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' exception = Nothing and cancelled = False mark success. Only then does Result reach
            ' the array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChargeCreditCardResponse
            Get
                ' Each read re-runs this guard; caching Result in a local avoids repeating it.
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 as ChargeCreditCardResponse, like the other card charge classes.
                Return CType(Me.results(0),ChargeCreditCardResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeGroupOrderCreditCardTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the ChargeGroupOrderCreditCardToken reply, which has a response type of its own.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is kept as passed. A Nothing array is accepted here and fails only on
            ' a successful read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChargeGroupOrderCreditCardTokenResponse
            Get
                ' A failed group charge rethrows wrapped in TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Casts to ChargeGroupOrderCreditCardTokenResponse, unlike the single-card charges
                ' above.
                Return CType(Me.results(0),ChargeGroupOrderCreditCardTokenResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargePriorAuthorizationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for ChargePriorAuthorization, typed ChargeCreditCardResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored for the Result getter, which is the only reader of this field.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChargeCreditCardResponse
            Get
                ' Guard before cast, as in every class here. Removing it would let a failed call's
                ' empty array reach the cast.
                Me.RaiseExceptionIfNecessary
                ' Shares ChargeCreditCardResponse with the direct charges, so code reading it
                ' cannot tell which operation produced it.
                Return CType(Me.results(0),ChargeCreditCardResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeWalletAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the ChargeWalletAccount reply in index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is not validated here; its length and element type are only checked on
            ' read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChargeWalletAccountResponse
            Get
                ' Cancelling the wallet charge makes this throw InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' ChargeWalletAccountResponse is shared with the OnFile variant that follows.
                Return CType(Me.results(0),ChargeWalletAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeWalletAccountOnFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for ChargeWalletAccountOnFile.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shares the array reference with the caller that built it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChargeWalletAccountResponse
            Get
                ' A server or transport failure shows up here, wrapped, the first time Result is
                ' read.
                Me.RaiseExceptionIfNecessary
                ' Same cast target as ChargeWalletAccount.
                Return CType(Me.results(0),ChargeWalletAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateAutoOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreateAutoOrder reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error; Result later rethrows it wrapped in
            ' TargetInvocationException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateAutoOrderResponse
            Get
                ' Reading Result on a failed auto-order creation throws rather than returning
                ' Nothing.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to CreateAutoOrderResponse. Other slots are ignored.
                Return CType(Me.results(0),CreateAutoOrderResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateBillCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for CreateBill.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field is set once here and never reassigned, so Result always reads this array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateBillResponse
            Get
                ' Cancelled or failed: throws. Otherwise it falls through to the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns the CreateBillResponse at index 0.
                Return CType(Me.results(0),CreateBillResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCalendarItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array carrying the CreateCalendarItem reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' An empty array is accepted; the read then throws IndexOutOfRangeException on
            ' success.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateCalendarItemResponse
            Get
                ' The guard keeps a cancelled calendar call from reading a missing reply.
                Me.RaiseExceptionIfNecessary
                ' Casts to CreateCalendarItemResponse.
                Return CType(Me.results(0),CreateCalendarItemResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreateCustomer reply in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState passes through to UserState. A handler can use it to tell apart several
            ' CreateCustomer calls in flight.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateCustomerResponse
            Get
                ' Check e.Error or e.Cancelled first if an exception is not wanted here.
                Me.RaiseExceptionIfNecessary
                ' Unboxes the CreateCustomerResponse stored at index 0.
                Return CType(Me.results(0),CreateCustomerResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCustomerBalanceAdjustmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for CreateCustomerBalanceAdjustment.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference for the lifetime of these args.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateCustomerBalanceAdjustmentResponse
            Get
                ' A failed adjustment rethrows here with the original error as InnerException.
                Me.RaiseExceptionIfNecessary
                ' Casts to CreateCustomerBalanceAdjustmentResponse; a wrong type throws
                ' InvalidCastException.
                Return CType(Me.results(0),CreateCustomerBalanceAdjustmentResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCustomerContactCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreateCustomerContact reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The only per-instance state beyond what the base class stores.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateCustomerContactResponse
            Get
                ' Throws for cancellation before the array is indexed.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as CreateCustomerContactResponse.
                Return CType(Me.results(0),CreateCustomerContactResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCustomerExtendedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for CreateCustomerExtended.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy and no null check; both surface on the success path only.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateCustomerExtendedResponse
            Get
                ' The guard runs on every read.
                Me.RaiseExceptionIfNecessary
                ' Casts to CreateCustomerExtendedResponse; Nothing passes through as Nothing.
                Return CType(Me.results(0),CreateCustomerExtendedResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCustomerFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreateCustomerFile reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Failure details live in the base class from here; this class only adds the array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateCustomerFileResponse
            Get
                ' A failed file creation throws here instead of yielding a reply.
                Me.RaiseExceptionIfNecessary
                ' Casts index 0 to CreateCustomerFileResponse.
                Return CType(Me.results(0),CreateCustomerFileResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCustomerInquiryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 carries the CreateCustomerInquiry reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array's length is not checked on construction.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateCustomerInquiryResponse
            Get
                ' A cancelled inquiry gives InvalidOperationException on read.
                Me.RaiseExceptionIfNecessary
                ' Returns the CreateCustomerInquiryResponse from the first slot.
                Return CType(Me.results(0),CreateCustomerInquiryResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCustomerLeadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreateCustomerLead reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The three base arguments decide whether Result throws or returns.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateCustomerLeadResponse
            Get
                ' Error set means a wrapped rethrow; the cast below is skipped.
                Me.RaiseExceptionIfNecessary
                ' Casts to CreateCustomerLeadResponse.
                Return CType(Me.results(0),CreateCustomerLeadResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCustomerWallItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for CreateCustomerWallItem.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is shared, not cloned.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateCustomerWallItemResponse
            Get
                ' The guard precedes indexing, so an error completion with an empty array still
                ' reports the error, not an index fault.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to CreateCustomerWallItemResponse.
                Return CType(Me.results(0),CreateCustomerWallItemResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreateEmail reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Set once; Result reads it after the guard.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateEmailResponse
            Get
                ' A cancelled email creation throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Returns the CreateEmailResponse at index 0.
                Return CType(Me.results(0),CreateEmailResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateEmailTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for CreateEmailTemplate.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Accepts any array, including Nothing, without complaint.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateEmailTemplateResponse
            Get
                ' Failure or cancellation stops the read here.
                Me.RaiseExceptionIfNecessary
                ' Casts to CreateEmailTemplateResponse.
                Return CType(Me.results(0),CreateEmailTemplateResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateExpectedBankWireCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreateExpectedBankWire reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as given; the caller keeps its own reference to the same array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateExpectedBankWireResponse
            Get
                ' A failed call throws TargetInvocationException wrapping the cause.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as CreateExpectedBankWireResponse.
                Return CType(Me.results(0),CreateExpectedBankWireResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateExpectedPaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for CreateExpectedPayment.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only slot 0 of this array matters to Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateExpectedPaymentResponse
            Get
                ' The check comes before the cast on every access.
                Me.RaiseExceptionIfNecessary
                ' Casts to CreateExpectedPaymentResponse.
                Return CType(Me.results(0),CreateExpectedPaymentResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateGuestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreateGuest reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState comes back unchanged in UserState, for matching this completion to its
            ' request.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateGuestResponse
            Get
                ' A cancelled guest creation makes Result throw.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as CreateGuestResponse.
                Return CType(Me.results(0),CreateGuestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for CreateItem.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field holds the reference; later edits to the array are visible.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateItemResponse
            Get
                ' An error on the call rethrows here wrapped.
                Me.RaiseExceptionIfNecessary
                ' Casts to CreateItemResponse; a Nothing slot gives Nothing.
                Return CType(Me.results(0),CreateItemResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateMailFolderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreateMailFolder reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class records cancellation, which Result turns into an
            ' InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateMailFolderResponse
            Get
                ' Guard first, so the cast never runs for a failed folder creation.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to CreateMailFolderResponse.
                Return CType(Me.results(0),CreateMailFolderResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for CreateOrder.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' A results array of length zero is stored as is and fails only on a successful read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateOrderResponse
            Get
                ' Handlers that ignore Error get the wrapped exception here.
                Me.RaiseExceptionIfNecessary
                ' Returns the CreateOrderResponse at index 0.
                Return CType(Me.results(0),CreateOrderResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateOrderImportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreateOrderImport reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied; the args and the caller share one array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateOrderImportResponse
            Get
                ' A cancelled import throws InvalidOperationException on read.
                Me.RaiseExceptionIfNecessary
                ' Casts to CreateOrderImportResponse.
                Return CType(Me.results(0),CreateOrderImportResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreatePartyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for CreateParty.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Result is the only reader of this field.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreatePartyResponse
            Get
                ' A failed party creation rethrows here.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as CreatePartyResponse.
                Return CType(Me.results(0),CreatePartyResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreatePaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreatePayment reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference for later reads through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreatePaymentResponse
            Get
                ' The guard prevents reading a reply from a cancelled payment call.
                Me.RaiseExceptionIfNecessary
                ' CreatePaymentResponse is also the Result type of
                ' CreatePaymentWalletCompletedEventArgs below.
                Return CType(Me.results(0),CreatePaymentResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreatePaymentCheckCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for CreatePaymentCheck.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The constructor does no validation; errors only appear when Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreatePaymentCheckResponse
            Get
                ' Throws on failure or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Casts to CreatePaymentCheckResponse.
                Return CType(Me.results(0),CreatePaymentCheckResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreatePaymentCreditCardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreatePaymentCreditCard reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The stored array is the one passed in, not a copy.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreatePaymentCreditCardResponse
            Get
                ' A failed card payment creation rethrows here wrapped.
                Me.RaiseExceptionIfNecessary
                ' Returns the CreatePaymentCreditCardResponse in slot 0; unlike
                ' CreatePaymentWallet, this type is its own.
                Return CType(Me.results(0),CreatePaymentCreditCardResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreatePaymentPointAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for CreatePaymentPointAccount.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Set once and read only by Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreatePaymentPointAccountResponse
            Get
                ' A cancelled call throws InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Casts to CreatePaymentPointAccountResponse.
                Return CType(Me.results(0),CreatePaymentPointAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreatePaymentWalletCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreatePaymentWallet reply, typed CreatePaymentResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The shared reference means the caller's later writes to the array still show.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreatePaymentResponse
            Get
                ' The guard runs before the shared-type cast below.
                Me.RaiseExceptionIfNecessary
                ' Uses CreatePaymentResponse, the same type as CreatePayment, so one reader can
                ' serve both completions.
                Return CType(Me.results(0),CreatePaymentResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreatePayoutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for CreatePayout.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Empty or Nothing arrays are accepted here and fail at read time.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreatePayoutResponse
            Get
                ' A failed payout creation rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as CreatePayoutResponse.
                Return CType(Me.results(0),CreatePayoutResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateVendorBillCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CreateVendorBill reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored for Result; no other member reads it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateVendorBillResponse
            Get
                ' A cancelled call throws before the array is read.
                Me.RaiseExceptionIfNecessary
                ' Casts to CreateVendorBillResponse.
                Return CType(Me.results(0),CreateVendorBillResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DebitBankAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for DebitBankAccount.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as given; DebitBankAccountOnFile below stores its array the same way.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DebitBankAccountResponse
            Get
                ' A failed debit throws here rather than returning a reply.
                Me.RaiseExceptionIfNecessary
                ' DebitBankAccountResponse is shared with the OnFile variant.
                Return CType(Me.results(0),DebitBankAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DebitBankAccountOnFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DebitBankAccountOnFile reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is shared with whoever built the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DebitBankAccountResponse
            Get
                ' Cancellation turns into InvalidOperationException on read.
                Me.RaiseExceptionIfNecessary
                ' Same cast target as DebitBankAccount.
                Return CType(Me.results(0),DebitBankAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteCalendarItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for DeleteCalendarItem.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field is only assigned here.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DeleteCalendarItemResponse
            Get
                ' A failed delete rethrows wrapped in TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Casts index 0 to DeleteCalendarItemResponse.
                Return CType(Me.results(0),DeleteCalendarItemResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteCustomerContactCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DeleteCustomerContact reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No length check; the first read on success depends on slot 0 existing.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DeleteCustomerContactResponse
            Get
                ' The guard runs before the cast on each access.
                Me.RaiseExceptionIfNecessary
                ' Returns the DeleteCustomerContactResponse.
                Return CType(Me.results(0),DeleteCustomerContactResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteCustomerExtendedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for DeleteCustomerExtended.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DeleteCustomerExtendedResponse
            Get
                ' A cancelled delete throws here.
                Me.RaiseExceptionIfNecessary
                ' Casts to DeleteCustomerExtendedResponse.
                Return CType(Me.results(0),DeleteCustomerExtendedResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteCustomerLeadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DeleteCustomerLead reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only slot 0 is ever consumed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DeleteCustomerLeadResponse
            Get
                ' An error on the call is rethrown wrapped before any cast.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as DeleteCustomerLeadResponse.
                Return CType(Me.results(0),DeleteCustomerLeadResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteCustomerWallItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for DeleteCustomerWallItem.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is kept without a copy.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DeleteCustomerWallItemResponse
            Get
                ' Failure or cancellation throws here.
                Me.RaiseExceptionIfNecessary
                ' Casts to DeleteCustomerWallItemResponse.
                Return CType(Me.results(0),DeleteCustomerWallItemResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DeleteEmail reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Set once; Result reads it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DeleteEmailResponse
            Get
                ' A cancelled delete gives InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as DeleteEmailResponse.
                Return CType(Me.results(0),DeleteEmailResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteEmailTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for DeleteEmailTemplate.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' A Nothing array is accepted and only fails on a successful read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DeleteEmailTemplateResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Casts to DeleteEmailTemplateResponse.
                Return CType(Me.results(0),DeleteEmailTemplateResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteMailFolderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DeleteMailFolder reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DeleteMailFolderResponse
            Get
                ' The guard runs ahead of the cast on every read.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as DeleteMailFolderResponse.
                Return CType(Me.results(0),DeleteMailFolderResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteQualificationOverrideCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for DeleteQualificationOverride.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is not copied or checked.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DeleteQualificationOverrideResponse
            Get
                ' A cancelled call throws before indexing.
                Me.RaiseExceptionIfNecessary
                ' Casts to DeleteQualificationOverrideResponse.
                Return CType(Me.results(0),DeleteQualificationOverrideResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EmptyMailFolderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the EmptyMailFolder reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as passed in.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EmptyMailFolderResponse
            Get
                ' A failed call rethrows here wrapped.
                Me.RaiseExceptionIfNecessary
                ' Returns the EmptyMailFolderResponse from slot 0.
                Return CType(Me.results(0),EmptyMailFolderResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EnsureMailFoldersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for EnsureMailFolders.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Read only by Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EnsureMailFoldersResponse
            Get
                ' Cancellation throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Casts to EnsureMailFoldersResponse.
                Return CType(Me.results(0),EnsureMailFoldersResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FireResponderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the FireResponder reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared reference; no copy is made.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FireResponderResponse
            Get
                ' A failed call rethrows before the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as FireResponderResponse.
                Return CType(Me.results(0),FireResponderResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAccountDirectDepositCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for GetAccountDirectDeposit.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without validation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetAccountDirectDepositResponse
            Get
                ' The guard stops reads of a cancelled lookup.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetAccountDirectDepositResponse; the matching Set call returns the
                ' shared SetAccountResponse instead.
                Return CType(Me.results(0),GetAccountDirectDepositResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetCustomReport reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only slot 0 is read later.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetCustomReportResponse
            Get
                ' A failed report call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetCustomReportResponse.
                Return CType(Me.results(0),GetCustomReportResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerBalancesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for GetCustomerBalances.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetCustomerBalancesResponse
            Get
                ' A cancelled call throws here.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as GetCustomerBalancesResponse.
                Return CType(Me.results(0),GetCustomerBalancesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerBillingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetCustomerBilling reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Set once, never changed by this class.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetCustomerBillingResponse
            Get
                ' The guard runs on each read.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetCustomerBillingResponse.
                Return CType(Me.results(0),GetCustomerBillingResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerExtendedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for GetCustomerExtended.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is shared with its creator.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetCustomerExtendedResponse
            Get
                ' A failed lookup rethrows here.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as GetCustomerExtendedResponse.
                Return CType(Me.results(0),GetCustomerExtendedResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerLeadSocialNetworksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetCustomerLeadSocialNetworks reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without a length check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetCustomerLeadSocialNetworksResponse
            Get
                ' Cancellation throws InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetCustomerLeadSocialNetworksResponse.
                Return CType(Me.results(0),GetCustomerLeadSocialNetworksResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerLeadsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for GetCustomerLeads.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetCustomerLeadsResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as GetCustomerLeadsResponse.
                Return CType(Me.results(0),GetCustomerLeadsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerNotesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetCustomerNotes reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Read only through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetCustomerNotesResponse
            Get
                ' The guard precedes the cast.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetCustomerNotesResponse.
                Return CType(Me.results(0),GetCustomerNotesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerSiteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for GetCustomerSite.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared reference, not a copy.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetCustomerSiteResponse
            Get
                ' A cancelled call throws here.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as GetCustomerSiteResponse.
                Return CType(Me.results(0),GetCustomerSiteResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerSocialNetworksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetCustomerSocialNetworks reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetCustomerSocialNetworksResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetCustomerSocialNetworksResponse.
                Return CType(Me.results(0),GetCustomerSocialNetworksResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerWallCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for GetCustomerWall.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only slot 0 matters.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetCustomerWallResponse
            Get
                ' The guard runs on every access.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as GetCustomerWallResponse.
                Return CType(Me.results(0),GetCustomerWallResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetCustomers reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetCustomersResponse
            Get
                ' Cancellation throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetCustomersResponse.
                Return CType(Me.results(0),GetCustomersResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetEmailAttachmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for GetEmailAttachment.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without validation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetEmailAttachmentResponse
            Get
                ' A failed call rethrows before the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as GetEmailAttachmentResponse.
                Return CType(Me.results(0),GetEmailAttachmentResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFileContentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetFileContents reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetFileContentsResponse
            Get
                ' The guard blocks reads after a failure.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetFileContentsResponse.
                Return CType(Me.results(0),GetFileContentsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for GetFiles.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Set once here.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetFilesResponse
            Get
                ' A cancelled call throws here.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as GetFilesResponse.
                Return CType(Me.results(0),GetFilesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetGuestSocialNetworksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetGuestSocialNetworks reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared with the creator.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetGuestSocialNetworksResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetGuestSocialNetworksResponse.
                Return CType(Me.results(0),GetGuestSocialNetworksResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetGuestsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for GetGuests.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetGuestsResponse
            Get
                ' The guard runs first.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as GetGuestsResponse.
                Return CType(Me.results(0),GetGuestsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetItemCountryRegionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetItemCountryRegion reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is taken.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetItemCountryRegionResponse
            Get
                ' Cancellation throws here.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetItemCountryRegionResponse.
                Return CType(Me.results(0),GetItemCountryRegionResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLoginSessionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for GetLoginSession.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetLoginSessionResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as GetLoginSessionResponse.
                Return CType(Me.results(0),GetLoginSessionResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPartiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetParties reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Read only by Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetPartiesResponse
            Get
                ' The guard precedes indexing.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetPartiesResponse.
                Return CType(Me.results(0),GetPartiesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPartyGuestsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for GetPartyGuests.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept without a check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetPartyGuestsResponse
            Get
                ' A cancelled call throws here.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as GetPartyGuestsResponse.
                Return CType(Me.results(0),GetPartyGuestsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPaymentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetPayments reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetPaymentsResponse
            Get
                ' A failed call rethrows before the cast.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetPaymentsResponse.
                Return CType(Me.results(0),GetPaymentsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetQualificationOverridesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for GetQualificationOverrides.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetQualitificationOverridesResponse
            Get
                ' The guard runs on each read.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetQualitificationOverridesResponse; that type name is spelled
                ' differently from the class name, so match it exactly when referring to it.
                Return CType(Me.results(0),GetQualitificationOverridesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRandomMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetRandomMessage reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetRandomMessageResponse
            Get
                ' Cancellation throws here.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as GetRandomMessageResponse.
                Return CType(Me.results(0),GetRandomMessageResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRankQualificationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for GetRankQualifications.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetRankQualificationsResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetRankQualificationsResponse.
                Return CType(Me.results(0),GetRankQualificationsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRealTimeCommissionDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetRealTimeCommissionDetail reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without validation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetRealTimeCommissionDetailResponse
            Get
                ' The guard comes first.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as GetRealTimeCommissionDetailResponse.
                Return CType(Me.results(0),GetRealTimeCommissionDetailResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRealTimeCommissionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for GetRealTimeCommissions.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared with its creator.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetRealTimeCommissionsResponse
            Get
                ' A cancelled call throws here.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetRealTimeCommissionsResponse.
                Return CType(Me.results(0),GetRealTimeCommissionsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GetReport reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Set once.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetReportResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as GetReportResponse.
                Return CType(Me.results(0),GetReportResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVolumesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for GetVolumes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetVolumesResponse
            Get
                ' The guard runs before the cast.
                Me.RaiseExceptionIfNecessary
                ' Casts to GetVolumesResponse.
                Return CType(Me.results(0),GetVolumesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the LoginCustomer reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LoginCustomerResponse
            Get
                ' A failed login call throws here instead of returning a reply.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as LoginCustomerResponse.
                Return CType(Me.results(0),LoginCustomerResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MoveEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for MoveEmail.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MoveEmailResponse
            Get
                ' Cancellation throws here.
                Me.RaiseExceptionIfNecessary
                ' Casts to MoveEmailResponse.
                Return CType(Me.results(0),MoveEmailResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OptInEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the OptInEmail reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept without a check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As OptInEmailResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as OptInEmailResponse.
                Return CType(Me.results(0),OptInEmailResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OptInSmsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for OptInSms.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As OptInSmsResponse
            Get
                ' The guard runs first.
                Me.RaiseExceptionIfNecessary
                ' Casts to OptInSmsResponse.
                Return CType(Me.results(0),OptInSmsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProcessTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the ProcessTransaction reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TransactionalResponse
            Get
                ' A cancelled transaction call throws here.
                Me.RaiseExceptionIfNecessary
                ' Casts to TransactionalResponse, a type whose name does not follow the operation
                ' name.
                Return CType(Me.results(0),TransactionalResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RefundPriorCreditCardChargeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for RefundPriorCreditCardCharge.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RefundPriorCreditCardChargeResponse
            Get
                ' A failed refund rethrows wrapped before any cast.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as RefundPriorCreditCardChargeResponse.
                Return CType(Me.results(0),RefundPriorCreditCardChargeResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RefundPriorWalletChargeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the RefundPriorWalletCharge reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RefundPriorWalletChargeResponse
            Get
                ' The guard runs on every read.
                Me.RaiseExceptionIfNecessary
                ' Casts to RefundPriorWalletChargeResponse.
                Return CType(Me.results(0),RefundPriorWalletChargeResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RemovePartyGuestsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for RemovePartyGuests.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without validation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemovePartyGuestsResponse
            Get
                ' Cancellation throws here.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as RemovePartyGuestsResponse.
                Return CType(Me.results(0),RemovePartyGuestsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendSmsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the SendSms reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared with its creator.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SendSmsResponse
            Get
                ' A failed send rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Casts to SendSmsResponse.
                Return CType(Me.results(0),SendSmsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetAccountCheckingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for SetAccountChecking, typed SetAccountResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as given; four more SetAccount classes below store theirs the same way.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetAccountResponse
            Get
                ' The guard runs before the shared-type cast.
                Me.RaiseExceptionIfNecessary
                ' SetAccountResponse is the Result type of the Checking, CreditCard,
                ' CreditCardToken, DirectDeposit and Wallet classes.
                Return CType(Me.results(0),SetAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetAccountCreditCardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the SetAccountCreditCard reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetAccountResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Same SetAccountResponse cast as SetAccountChecking.
                Return CType(Me.results(0),SetAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetAccountCreditCardTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for SetAccountCreditCardToken.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetAccountResponse
            Get
                ' Cancellation throws here.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to the shared SetAccountResponse.
                Return CType(Me.results(0),SetAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetAccountDirectDepositCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the SetAccountDirectDeposit reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept without a check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetAccountResponse
            Get
                ' The guard precedes the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns SetAccountResponse, not a direct-deposit-specific type, unlike
                ' GetAccountDirectDepositResponse.
                Return CType(Me.results(0),SetAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetAccountWalletCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for SetAccountWallet.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetAccountResponse
            Get
                ' A failed call rethrows here.
                Me.RaiseExceptionIfNecessary
                ' Casts to the shared SetAccountResponse.
                Return CType(Me.results(0),SetAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetCustomerLeadSocialNetworksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the SetCustomerLeadSocialNetworks reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetCustomerLeadSocialNetworksResponse
            Get
                ' Cancellation throws before indexing.
                Me.RaiseExceptionIfNecessary
                ' Casts to SetCustomerLeadSocialNetworksResponse.
                Return CType(Me.results(0),SetCustomerLeadSocialNetworksResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetCustomerSiteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for SetCustomerSite.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetCustomerSiteResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as SetCustomerSiteResponse.
                Return CType(Me.results(0),SetCustomerSiteResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetCustomerSiteImageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the SetCustomerSiteImage reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetCustomerSiteImageResponse
            Get
                ' The guard runs first.
                Me.RaiseExceptionIfNecessary
                ' Casts to SetCustomerSiteImageResponse.
                Return CType(Me.results(0),SetCustomerSiteImageResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetCustomerSocialNetworksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for SetCustomerSocialNetworks.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetCustomerSocialNetworksResponse
            Get
                ' A cancelled call throws here.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as SetCustomerSocialNetworksResponse.
                Return CType(Me.results(0),SetCustomerSocialNetworksResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetGuestSocialNetworksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the SetGuestSocialNetworks reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without validation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetGuestSocialNetworksResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Casts to SetGuestSocialNetworksResponse.
                Return CType(Me.results(0),SetGuestSocialNetworksResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetItemCountryRegionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for SetItemCountryRegion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetItemCountryRegionResponse
            Get
                ' The guard precedes the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as SetItemCountryRegionResponse.
                Return CType(Me.results(0),SetItemCountryRegionResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetItemImageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the SetItemImage reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetItemImageResponse
            Get
                ' Cancellation throws here.
                Me.RaiseExceptionIfNecessary
                ' Casts to SetItemImageResponse.
                Return CType(Me.results(0),SetItemImageResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetItemPriceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for SetItemPrice.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetItemPriceResponse
            Get
                ' A failed price update rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as SetItemPriceResponse.
                Return CType(Me.results(0),SetItemPriceResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetItemWarehouseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the SetItemWarehouse reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetItemWarehouseResponse
            Get
                ' The guard runs on each read.
                Me.RaiseExceptionIfNecessary
                ' Casts to SetItemWarehouseResponse.
                Return CType(Me.results(0),SetItemWarehouseResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetQualificationOverrideCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for SetQualificationOverride.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept without a check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetQualificationOverrideResponse
            Get
                ' A cancelled call throws here.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as SetQualificationOverrideResponse.
                Return CType(Me.results(0),SetQualificationOverrideResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateCalendarItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the UpdateCalendarItem reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateCalendarItemResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Casts to UpdateCalendarItemResponse.
                Return CType(Me.results(0),UpdateCalendarItemResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateCustomerContactCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for UpdateCustomerContact.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateCustomerContactResponse
            Get
                ' The guard runs first.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as UpdateCustomerContactResponse.
                Return CType(Me.results(0),UpdateCustomerContactResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateCustomerExtendedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the UpdateCustomerExtended reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateCustomerExtendedResponse
            Get
                ' Cancellation throws here.
                Me.RaiseExceptionIfNecessary
                ' Casts to UpdateCustomerExtendedResponse.
                Return CType(Me.results(0),UpdateCustomerExtendedResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateCustomerLeadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for UpdateCustomerLead.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateCustomerLeadResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as UpdateCustomerLeadResponse.
                Return CType(Me.results(0),UpdateCustomerLeadResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateEmailStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the UpdateEmailStatus reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without validation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateEmailStatusResponse
            Get
                ' The guard precedes the cast.
                Me.RaiseExceptionIfNecessary
                ' Casts to UpdateEmailStatusResponse.
                Return CType(Me.results(0),UpdateEmailStatusResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateEmailTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for UpdateEmailTemplate.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateEmailTemplateResponse
            Get
                ' A cancelled call throws here.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as UpdateEmailTemplateResponse.
                Return CType(Me.results(0),UpdateEmailTemplateResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateGuestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the UpdateGuest reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateGuestResponse
            Get
                ' A failed call rethrows wrapped.
                Me.RaiseExceptionIfNecessary
                ' Casts to UpdateGuestResponse.
                Return CType(Me.results(0),UpdateGuestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply slot for UpdateItem.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateItemResponse
            Get
                ' The guard runs on each read.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as UpdateItemResponse.
                Return CType(Me.results(0),UpdateItemResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateMailFolderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the UpdateMailFolder reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateMailFolderResponse
            Get
                ' Cancellation throws here.
                Me.RaiseExceptionIfNecessary
                ' Casts to UpdateMailFolderResponse.
                Return CType(Me.results(0),UpdateMailFolderResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePartyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for UpdateParty, the last operation in this set.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept without a copy or a length check, like every array above.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdatePartyResponse
            Get
                ' A failed or cancelled party update throws here before slot 0 is read.
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 as UpdatePartyResponse. A Nothing slot gives Nothing, and a
                ' foreign type throws InvalidCastException.
                Return CType(Me.results(0),UpdatePartyResponse)
            End Get
        End Property
    End Class
    
End Namespace
