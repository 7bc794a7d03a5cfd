' Extends the SoapHttpClientProtocol client with SOAP operations for debit, wallet charge, account
' card, token, wallet, checking and direct-deposit settings, e-mail and SMS opt-in, and
' customer-site data. Each operation appears as a blocking function built on Invoke and as two
' Async overloads built on InvokeAsync, and a caller picks one form per call. The Async path keeps
' a cached callback delegate in a field for each operation. That callback turns the framework's
' InvokeCompletedEventArgs into the operation's own typed Completed event. Every operation sends
' the class member ApiAuthenticationValue as a SOAP header, so whatever that member holds when a
' call starts is what the server receives.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    Partial Public Class SolneniaApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' SoapHeader makes the framework serialize the member named ApiAuthenticationValue into
        ''' this request's SOAP header. SoapDocumentMethod supplies the SOAPAction value. With
        ''' Literal use and Bare style, the request object itself becomes the single body element
        ''' instead of being wrapped in an element named after the method. No ElementName is given,
        ''' so that body element takes the parameter's name in the given namespace, and renaming the
        ''' parameter changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DebitBankAccount", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DebitBankAccount(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal DebitBankAccountRequest As DebitBankAccountRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> DebitBankAccountResponse
            ' Invoke blocks the calling thread while it serializes the request, posts it to the
            ' client's Url and deserializes the reply. A SOAP fault surfaces as a SoapException
            ' and a transport failure as a WebException, so neither one reaches the return
            ' statement.
            Dim results() As Object = Me.Invoke("DebitBankAccount", New Object() {DebitBankAccountRequest})
            ' The results array holds the deserialized return value first and any out parameters
            ' after it. This operation has no out parameters, so index zero is the only entry and
            ' the cast restores its declared response type.
            Return CType(results(0),DebitBankAccountResponse)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so the completed event reports Nothing and
        ''' the call cannot be picked out later by a state value, for example through CancelAsync.
        ''' </summary>
        Public Overloads Sub DebitBankAccountAsync(ByVal DebitBankAccountRequest As DebitBankAccountRequest)
            Me.DebitBankAccountAsync(DebitBankAccountRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the same operation without blocking, and the reply arrives later through
        ''' DebitBankAccountCompleted instead of as a return value. userState is handed back
        ''' unchanged in the event arguments, which lets one handler tell apart several calls
        ''' started on this instance.
        ''' </summary>
        Public Overloads Sub DebitBankAccountAsync(ByVal DebitBankAccountRequest As DebitBankAccountRequest, ByVal userState As Object)
            ' The callback delegate is created on the first async call and kept in the field, so
            ' later calls reuse that one instance instead of allocating a new delegate each time.
            If (Me.DebitBankAccountOperationCompleted Is Nothing) Then
                Me.DebitBankAccountOperationCompleted = AddressOf Me.OnDebitBankAccountOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange finishes, the framework calls the
            ' stored delegate with an InvokeCompletedEventArgs, posted through the synchronization
            ' context captured when the call began, so a UI caller gets the event on its own
            ' thread.
            Me.InvokeAsync("DebitBankAccount", New Object() {DebitBankAccountRequest}, Me.DebitBankAccountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the framework's untyped completion callback to the typed public event, and arg
        ''' is the InvokeCompletedEventArgs that InvokeAsync built for this call.
        ''' </summary>
        Private Sub OnDebitBankAccountOperationCompleted(ByVal arg As Object)
            ' DebitBankAccountCompletedEvent is the hidden backing field Visual Basic creates for
            ' the event, and it is Nothing when no handler is attached. In that case the result is
            ' dropped without building an args object, so a caller who subscribes only after the
            ' reply has arrived never sees it.
            If (Not (Me.DebitBankAccountCompletedEvent) Is Nothing) Then
                ' Results, Error, Cancelled and UserState are copied out here. Results is the same
                ' kind of array that the blocking path indexes at zero.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call still raises this event. The exception travels in Error instead of
                ' being thrown, so a handler that ignores Error never sees the fault.
                RaiseEvent DebitBankAccountCompleted(Me, New DebitBankAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same header and binding rules as DebitBankAccount but its own SOAPAction and
        ''' request type. The reply is deserialized into DebitBankAccountResponse as well, so both
        ''' debit forms can share one piece of result-handling code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DebitBankAccountOnFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DebitBankAccountOnFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal DebitBankAccountOnFileRequest As DebitBankAccountOnFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> DebitBankAccountResponse
            ' The name passed to Invoke has to match this method's name, because the framework
            ' looks up the method's SOAP attributes by that name. A copied block whose string was
            ' not updated would send another operation's message.
            Dim results() As Object = Me.Invoke("DebitBankAccountOnFile", New Object() {DebitBankAccountOnFileRequest})
            Return CType(results(0),DebitBankAccountResponse)
        End Function
        
        ''' <summary>
        ''' Example: DebitBankAccountOnFileAsync(req) becomes DebitBankAccountOnFileAsync(req,
        ''' Nothing), and the event later reports UserState as Nothing.
        ''' </summary>
        Public Overloads Sub DebitBankAccountOnFileAsync(ByVal DebitBankAccountOnFileRequest As DebitBankAccountOnFileRequest)
            Me.DebitBankAccountOnFileAsync(DebitBankAccountOnFileRequest, Nothing)
        End Sub
        
        Public Overloads Sub DebitBankAccountOnFileAsync(ByVal DebitBankAccountOnFileRequest As DebitBankAccountOnFileRequest, ByVal userState As Object)
            ' This field is separate from the DebitBankAccount one, so each operation's callback
            ' raises only its own Completed event even when both kinds of call are pending at
            ' once.
            If (Me.DebitBankAccountOnFileOperationCompleted Is Nothing) Then
                Me.DebitBankAccountOnFileOperationCompleted = AddressOf Me.OnDebitBankAccountOnFileOperationCompleted
            End If
            ' The request is wrapped in a one-element array because InvokeAsync, like Invoke,
            ' takes parameters by position in declaration order.
            Me.InvokeAsync("DebitBankAccountOnFile", New Object() {DebitBankAccountOnFileRequest}, Me.DebitBankAccountOnFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnDebitBankAccountOnFileOperationCompleted(ByVal arg As Object)
            ' When nothing listens to DebitBankAccountOnFileCompleted, this check skips building
            ' DebitBankAccountOnFileCompletedEventArgs.
            If (Not (Me.DebitBankAccountOnFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is built for each completion, so each handler call sees only
                ' the values of the call that finished, including that call's own userState.
                RaiseEvent DebitBankAccountOnFileCompleted(Me, New DebitBankAccountOnFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The wallet charge follows the same header, Literal and Bare rules as the debit calls.
        ''' Its reply type, ChargeWalletAccountResponse, is also returned by
        ''' ChargeWalletAccountOnFile below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ChargeWalletAccount", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function ChargeWalletAccount(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ChargeWalletAccountRequest As ChargeWalletAccountRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ChargeWalletAccountResponse
            ' Like every blocking call here, this one is bounded by the instance's Timeout.
            ' Exceeding it ends the call with a WebException instead of a result.
            Dim results() As Object = Me.Invoke("ChargeWalletAccount", New Object() {ChargeWalletAccountRequest})
            Return CType(results(0),ChargeWalletAccountResponse)
        End Function
        
        Public Overloads Sub ChargeWalletAccountAsync(ByVal ChargeWalletAccountRequest As ChargeWalletAccountRequest)
            Me.ChargeWalletAccountAsync(ChargeWalletAccountRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async overloads are Subs, so the ChargeWalletAccountCompleted event is the only way
        ''' to learn the outcome.
        ''' </summary>
        Public Overloads Sub ChargeWalletAccountAsync(ByVal ChargeWalletAccountRequest As ChargeWalletAccountRequest, ByVal userState As Object)
            ' The check and the assignment are not locked, so two threads making the first call
            ' together may each create a delegate. Either delegate works, since both point at the
            ' same method.
            If (Me.ChargeWalletAccountOperationCompleted Is Nothing) Then
                Me.ChargeWalletAccountOperationCompleted = AddressOf Me.OnChargeWalletAccountOperationCompleted
            End If
            ' Several calls may be pending on one instance at once. Each completion comes through
            ' this same delegate and is told apart only by the UserState it carries.
            Me.InvokeAsync("ChargeWalletAccount", New Object() {ChargeWalletAccountRequest}, Me.ChargeWalletAccountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished call's result, error and cancel flag to
        ''' ChargeWalletAccountCompleted.
        ''' </summary>
        Private Sub OnChargeWalletAccountOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChargeWalletAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChargeWalletAccountCompleted(Me, New ChargeWalletAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends ChargeWalletAccountOnFileRequest under its own SOAPAction, but expects the same
        ''' ChargeWalletAccountResponse reply as the plain wallet charge.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ChargeWalletAccountOnFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function ChargeWalletAccountOnFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ChargeWalletAccountOnFileRequest As ChargeWalletAccountOnFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ChargeWalletAccountResponse
            ' A non-matching object in the first slot would make the CType on the next line throw
            ' an InvalidCastException instead of returning Nothing.
            Dim results() As Object = Me.Invoke("ChargeWalletAccountOnFile", New Object() {ChargeWalletAccountOnFileRequest})
            Return CType(results(0),ChargeWalletAccountResponse)
        End Function
        
        Public Overloads Sub ChargeWalletAccountOnFileAsync(ByVal ChargeWalletAccountOnFileRequest As ChargeWalletAccountOnFileRequest)
            Me.ChargeWalletAccountOnFileAsync(ChargeWalletAccountOnFileRequest, Nothing)
        End Sub
        
        Public Overloads Sub ChargeWalletAccountOnFileAsync(ByVal ChargeWalletAccountOnFileRequest As ChargeWalletAccountOnFileRequest, ByVal userState As Object)
            If (Me.ChargeWalletAccountOnFileOperationCompleted Is Nothing) Then
                ' Each operation has its own field, so this assignment affects only
                ' ChargeWalletAccountOnFile calls.
                Me.ChargeWalletAccountOnFileOperationCompleted = AddressOf Me.OnChargeWalletAccountOnFileOperationCompleted
            End If
            Me.InvokeAsync("ChargeWalletAccountOnFile", New Object() {ChargeWalletAccountOnFileRequest}, Me.ChargeWalletAccountOnFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Cancelled is true when the call was stopped through CancelAsync with this call's
        ''' userState. Error and Results are passed on exactly as the framework reported them.
        ''' </summary>
        Private Sub OnChargeWalletAccountOnFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChargeWalletAccountOnFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChargeWalletAccountOnFileCompleted(Me, New ChargeWalletAccountOnFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends SetAccountCreditCardRequest and reads back SetAccountResponse. That reply type is
        ''' shared by SetAccountCreditCard, SetAccountCreditCardToken, SetAccountWallet,
        ''' SetAccountChecking and SetAccountDirectDeposit.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetAccountCreditCard", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetAccountCreditCard(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetAccountCreditCardRequest As SetAccountCreditCardRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetAccountResponse
            ' For this blocking call, the header is built from ApiAuthenticationValue at this
            ' point. Changing that member afterwards affects only later calls.
            Dim results() As Object = Me.Invoke("SetAccountCreditCard", New Object() {SetAccountCreditCardRequest})
            Return CType(results(0),SetAccountResponse)
        End Function
        
        Public Overloads Sub SetAccountCreditCardAsync(ByVal SetAccountCreditCardRequest As SetAccountCreditCardRequest)
            Me.SetAccountCreditCardAsync(SetAccountCreditCardRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetAccountCreditCardAsync(ByVal SetAccountCreditCardRequest As SetAccountCreditCardRequest, ByVal userState As Object)
            If (Me.SetAccountCreditCardOperationCompleted Is Nothing) Then
                Me.SetAccountCreditCardOperationCompleted = AddressOf Me.OnSetAccountCreditCardOperationCompleted
            End If
            ' Example: with a handler attached and userState = 7, a successful reply raises
            ' SetAccountCreditCardCompleted with UserState 7, Error Nothing and Cancelled False.
            Me.InvokeAsync("SetAccountCreditCard", New Object() {SetAccountCreditCardRequest}, Me.SetAccountCreditCardOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetAccountCreditCardOperationCompleted(ByVal arg As Object)
            ' Same no-listener shortcut as the other completion callbacks, applied to
            ' SetAccountCreditCardCompleted.
            If (Not (Me.SetAccountCreditCardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetAccountCreditCardCompleted(Me, New SetAccountCreditCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from SetAccountCreditCard only in its request type and SOAPAction. It returns
        ''' the same SetAccountResponse, so code reading the reply need not know which of the two
        ''' calls produced it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetAccountCreditCardToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetAccountCreditCardToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetAccountCreditCardTokenRequest As SetAccountCreditCardTokenRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetAccountResponse
            Dim results() As Object = Me.Invoke("SetAccountCreditCardToken", New Object() {SetAccountCreditCardTokenRequest})
            Return CType(results(0),SetAccountResponse)
        End Function
        
        Public Overloads Sub SetAccountCreditCardTokenAsync(ByVal SetAccountCreditCardTokenRequest As SetAccountCreditCardTokenRequest)
            Me.SetAccountCreditCardTokenAsync(SetAccountCreditCardTokenRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState can be any object, such as a request id or the request itself. It is never
        ''' sent to the server and only comes back in the event arguments.
        ''' </summary>
        Public Overloads Sub SetAccountCreditCardTokenAsync(ByVal SetAccountCreditCardTokenRequest As SetAccountCreditCardTokenRequest, ByVal userState As Object)
            If (Me.SetAccountCreditCardTokenOperationCompleted Is Nothing) Then
                Me.SetAccountCreditCardTokenOperationCompleted = AddressOf Me.OnSetAccountCreditCardTokenOperationCompleted
            End If
            Me.InvokeAsync("SetAccountCreditCardToken", New Object() {SetAccountCreditCardTokenRequest}, Me.SetAccountCreditCardTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetAccountCreditCardTokenOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetAccountCreditCardTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive this client instance as sender, which identifies the proxy when
                ' several instances share one handler.
                RaiseEvent SetAccountCreditCardTokenCompleted(Me, New SetAccountCreditCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Also returns SetAccountResponse. Only the request element and the SOAPAction set it
        ''' apart from the card operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetAccountWallet", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetAccountWallet(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetAccountWalletRequest As SetAccountWalletRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetAccountResponse
            Dim results() As Object = Me.Invoke("SetAccountWallet", New Object() {SetAccountWalletRequest})
            Return CType(results(0),SetAccountResponse)
        End Function
        
        Public Overloads Sub SetAccountWalletAsync(ByVal SetAccountWalletRequest As SetAccountWalletRequest)
            Me.SetAccountWalletAsync(SetAccountWalletRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Calling this while an earlier SetAccountWalletAsync is still pending starts a second,
        ''' independent request. The two completions arrive in whatever order the server answers.
        ''' </summary>
        Public Overloads Sub SetAccountWalletAsync(ByVal SetAccountWalletRequest As SetAccountWalletRequest, ByVal userState As Object)
            If (Me.SetAccountWalletOperationCompleted Is Nothing) Then
                Me.SetAccountWalletOperationCompleted = AddressOf Me.OnSetAccountWalletOperationCompleted
            End If
            Me.InvokeAsync("SetAccountWallet", New Object() {SetAccountWalletRequest}, Me.SetAccountWalletOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetAccountWalletOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetAccountWalletCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when SetAccountWalletAsync was called, not
                ' necessarily on the thread that received the reply.
                RaiseEvent SetAccountWalletCompleted(Me, New SetAccountWalletCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends SetAccountCheckingRequest under its own SOAPAction and returns the shared
        ''' SetAccountResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetAccountChecking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetAccountChecking(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetAccountCheckingRequest As SetAccountCheckingRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetAccountResponse
            Dim results() As Object = Me.Invoke("SetAccountChecking", New Object() {SetAccountCheckingRequest})
            Return CType(results(0),SetAccountResponse)
        End Function
        
        Public Overloads Sub SetAccountCheckingAsync(ByVal SetAccountCheckingRequest As SetAccountCheckingRequest)
            Me.SetAccountCheckingAsync(SetAccountCheckingRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetAccountCheckingAsync(ByVal SetAccountCheckingRequest As SetAccountCheckingRequest, ByVal userState As Object)
            If (Me.SetAccountCheckingOperationCompleted Is Nothing) Then
                Me.SetAccountCheckingOperationCompleted = AddressOf Me.OnSetAccountCheckingOperationCompleted
            End If
            ' The operation string here must stay equal to the method name SetAccountChecking for
            ' the framework to find its SOAP attributes.
            Me.InvokeAsync("SetAccountChecking", New Object() {SetAccountCheckingRequest}, Me.SetAccountCheckingOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetAccountCheckingOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetAccountCheckingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetAccountCheckingCompleted(Me, New SetAccountCheckingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns SetAccountResponse like the other SetAccount operations. GetAccountDirectDeposit
        ''' below uses a different reply type for the same subject.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetAccountDirectDeposit", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetAccountDirectDeposit(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetAccountDirectDepositRequest As SetAccountDirectDepositRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetAccountResponse
            Dim results() As Object = Me.Invoke("SetAccountDirectDeposit", New Object() {SetAccountDirectDepositRequest})
            Return CType(results(0),SetAccountResponse)
        End Function
        
        Public Overloads Sub SetAccountDirectDepositAsync(ByVal SetAccountDirectDepositRequest As SetAccountDirectDepositRequest)
            Me.SetAccountDirectDepositAsync(SetAccountDirectDepositRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetAccountDirectDepositAsync(ByVal SetAccountDirectDepositRequest As SetAccountDirectDepositRequest, ByVal userState As Object)
            If (Me.SetAccountDirectDepositOperationCompleted Is Nothing) Then
                Me.SetAccountDirectDepositOperationCompleted = AddressOf Me.OnSetAccountDirectDepositOperationCompleted
            End If
            ' The InvokeAsync pattern is the same as in the other operations. Only the operation
            ' name, request and callback field are specific to SetAccountDirectDeposit.
            Me.InvokeAsync("SetAccountDirectDeposit", New Object() {SetAccountDirectDepositRequest}, Me.SetAccountDirectDepositOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetAccountDirectDepositOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetAccountDirectDepositCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetAccountDirectDepositCompleted(Me, New SetAccountDirectDepositCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Its reply type, GetAccountDirectDepositResponse, is used by no other method in this
        ''' file.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetAccountDirectDeposit", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetAccountDirectDeposit(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetAccountDirectDepositRequest As GetAccountDirectDepositRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetAccountDirectDepositResponse
            Dim results() As Object = Me.Invoke("GetAccountDirectDeposit", New Object() {GetAccountDirectDepositRequest})
            ' The cast targets GetAccountDirectDepositResponse rather than SetAccountResponse, so
            ' this block cannot be copied from a SetAccount one without changing the type.
            Return CType(results(0),GetAccountDirectDepositResponse)
        End Function
        
        Public Overloads Sub GetAccountDirectDepositAsync(ByVal GetAccountDirectDepositRequest As GetAccountDirectDepositRequest)
            Me.GetAccountDirectDepositAsync(GetAccountDirectDepositRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetAccountDirectDepositAsync(ByVal GetAccountDirectDepositRequest As GetAccountDirectDepositRequest, ByVal userState As Object)
            If (Me.GetAccountDirectDepositOperationCompleted Is Nothing) Then
                ' Created once for each instance, then reused by every later
                ' GetAccountDirectDepositAsync call on it.
                Me.GetAccountDirectDepositOperationCompleted = AddressOf Me.OnGetAccountDirectDepositOperationCompleted
            End If
            Me.InvokeAsync("GetAccountDirectDeposit", New Object() {GetAccountDirectDepositRequest}, Me.GetAccountDirectDepositOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAccountDirectDepositOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAccountDirectDepositCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAccountDirectDepositCompleted(Me, New GetAccountDirectDepositCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' OptInEmail has its own request and reply types, OptInEmailRequest and
        ''' OptInEmailResponse, and sends the same ApiAuthenticationValue header as the account
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/OptInEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function OptInEmail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal OptInEmailRequest As OptInEmailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> OptInEmailResponse
            Dim results() As Object = Me.Invoke("OptInEmail", New Object() {OptInEmailRequest})
            Return CType(results(0),OptInEmailResponse)
        End Function
        
        Public Overloads Sub OptInEmailAsync(ByVal OptInEmailRequest As OptInEmailRequest)
            Me.OptInEmailAsync(OptInEmailRequest, Nothing)
        End Sub
        
        Public Overloads Sub OptInEmailAsync(ByVal OptInEmailRequest As OptInEmailRequest, ByVal userState As Object)
            If (Me.OptInEmailOperationCompleted Is Nothing) Then
                Me.OptInEmailOperationCompleted = AddressOf Me.OnOptInEmailOperationCompleted
            End If
            ' The SOAPAction and body element come from the attributes on the OptInEmail function,
            ' which Invoke and InvokeAsync both look up by the operation name.
            Me.InvokeAsync("OptInEmail", New Object() {OptInEmailRequest}, Me.OptInEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnOptInEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.OptInEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event fires for success, failure and cancellation alike, so handlers check
                ' Error and Cancelled before using the result.
                RaiseEvent OptInEmailCompleted(Me, New OptInEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors OptInEmail with its own request and reply types, OptInSmsRequest and
        ''' OptInSmsResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/OptInSms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function OptInSms(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal OptInSmsRequest As OptInSmsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> OptInSmsResponse
            Dim results() As Object = Me.Invoke("OptInSms", New Object() {OptInSmsRequest})
            Return CType(results(0),OptInSmsResponse)
        End Function
        
        Public Overloads Sub OptInSmsAsync(ByVal OptInSmsRequest As OptInSmsRequest)
            Me.OptInSmsAsync(OptInSmsRequest, Nothing)
        End Sub
        
        Public Overloads Sub OptInSmsAsync(ByVal OptInSmsRequest As OptInSmsRequest, ByVal userState As Object)
            If (Me.OptInSmsOperationCompleted Is Nothing) Then
                Me.OptInSmsOperationCompleted = AddressOf Me.OnOptInSmsOperationCompleted
            End If
            ' Pending OptInSms calls are distinguished only by userState, so callers that start
            ' several should pass distinct values.
            Me.InvokeAsync("OptInSms", New Object() {OptInSmsRequest}, Me.OptInSmsOperationCompleted, userState)
        End Sub
        
        Private Sub OnOptInSmsOperationCompleted(ByVal arg As Object)
            If (Not (Me.OptInSmsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OptInSmsCompleted(Me, New OptInSmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Under the Bare naming described for DebitBankAccount, the parameter name
        ''' SetCusotmerSiteRequest is the element name sent in the body, so changing its spelling
        ''' changes the element the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetCustomerSite", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetCustomerSite(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetCusotmerSiteRequest As SetCustomerSiteRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetCustomerSiteResponse
            Dim results() As Object = Me.Invoke("SetCustomerSite", New Object() {SetCusotmerSiteRequest})
            Return CType(results(0),SetCustomerSiteResponse)
        End Function
        
        Public Overloads Sub SetCustomerSiteAsync(ByVal SetCusotmerSiteRequest As SetCustomerSiteRequest)
            ' The parameter name is repeated through both overloads only as a local name. Only the
            ' attributed function's parameter affects the XML.
            Me.SetCustomerSiteAsync(SetCusotmerSiteRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetCustomerSiteAsync(ByVal SetCusotmerSiteRequest As SetCustomerSiteRequest, ByVal userState As Object)
            If (Me.SetCustomerSiteOperationCompleted Is Nothing) Then
                Me.SetCustomerSiteOperationCompleted = AddressOf Me.OnSetCustomerSiteOperationCompleted
            End If
            Me.InvokeAsync("SetCustomerSite", New Object() {SetCusotmerSiteRequest}, Me.SetCustomerSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetCustomerSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetCustomerSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SetCustomerSiteCompleted with SetCustomerSiteCompletedEventArgs built
                ' from the framework's completion values.
                RaiseEvent SetCustomerSiteCompleted(Me, New SetCustomerSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same naming rule applies here: the body element is named SetCusotmerSiteImageRequest
        ''' after the parameter, and the reply is SetCustomerSiteImageResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetCustomerSiteImage", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetCustomerSiteImage(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetCusotmerSiteImageRequest As SetCustomerSiteImageRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetCustomerSiteImageResponse
            Dim results() As Object = Me.Invoke("SetCustomerSiteImage", New Object() {SetCusotmerSiteImageRequest})
            Return CType(results(0),SetCustomerSiteImageResponse)
        End Function
        
        Public Overloads Sub SetCustomerSiteImageAsync(ByVal SetCusotmerSiteImageRequest As SetCustomerSiteImageRequest)
            Me.SetCustomerSiteImageAsync(SetCusotmerSiteImageRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetCustomerSiteImageAsync(ByVal SetCusotmerSiteImageRequest As SetCustomerSiteImageRequest, ByVal userState As Object)
            If (Me.SetCustomerSiteImageOperationCompleted Is Nothing) Then
                Me.SetCustomerSiteImageOperationCompleted = AddressOf Me.OnSetCustomerSiteImageOperationCompleted
            End If
            ' This is the last operation in the class, and it follows the same lazy-delegate and
            ' InvokeAsync sequence as every earlier one.
            Me.InvokeAsync("SetCustomerSiteImage", New Object() {SetCusotmerSiteImageRequest}, Me.SetCustomerSiteImageOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetCustomerSiteImageOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetCustomerSiteImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the other callbacks, it runs only when SetCustomerSiteImageCompleted has a
                ' handler, and otherwise the result of the call is discarded.
                RaiseEvent SetCustomerSiteImageCompleted(Me, New SetCustomerSiteImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
