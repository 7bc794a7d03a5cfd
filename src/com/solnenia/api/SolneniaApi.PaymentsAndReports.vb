' Client-side proxy that sends each operation below to the SOAP service as a document/literal
' message, with the request object as the message body, and turns the reply into the matching
' response type. Every operation has the same shape. A blocking function calls Invoke and casts
' the first result. Two Async overloads start the call without waiting, and the one-argument form
' passes Nothing as the user state. A private completion handler is called back by InvokeAsync
' once a reply, a fault or a cancellation arrives. The Async overloads create the completion
' delegate on first use and keep it in a per-operation field, so later calls reuse it. Each call
' sends whatever the ApiAuthenticationValue member of this instance holds at that moment as a SOAP
' header.
Option Strict On
Option Explicit On


Namespace com.solnenia.api
    
    Partial Public Class SolneniaApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for UpdateCustomerExtendedAsync. Its arg is the
        ''' InvokeCompletedEventArgs that InvokeAsync builds, and the Results, Error, Cancelled and
        ''' UserState parts are copied unchanged into the operation-specific event args.
        ''' </summary>
        Private Sub OnUpdateCustomerExtendedOperationCompleted(ByVal arg As Object)
            ' UpdateCustomerExtendedCompletedEvent is the hidden delegate field that VB creates
            ' for the UpdateCustomerExtendedCompleted event. It is Nothing while no handler is
            ' attached, and then the cast and the allocation are skipped and the reply, including
            ' any error it carries, is dropped without notice.
            If (Not (Me.UpdateCustomerExtendedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A fault or a cancellation is not thrown here; it travels in Error and Cancelled,
                ' so the event fires for failed calls too, and a handler should look at those
                ' before using the result.
                RaiseEvent UpdateCustomerExtendedCompleted(Me, New UpdateCustomerExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SoapHeaderAttribute names the instance member that is sent as a header.
        ''' SoapDocumentMethodAttribute gives the SOAPAction value. Literal with Bare means the
        ''' request object is serialized directly as the body element in the given namespace, with
        ''' no wrapper element named after the method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DeleteCustomerExtended", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DeleteCustomerExtended(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal DeleteCustomerExtendedRequest As DeleteCustomerExtendedRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> DeleteCustomerExtendedResponse
            ' Invoke blocks the calling thread until the reply is parsed, and a SOAP fault from
            ' the service comes back as an exception thrown here. The name string has to match
            ' this function's own name because Invoke looks up the method's attributes by that
            ' name.
            Dim results() As Object = Me.Invoke("DeleteCustomerExtended", New Object() {DeleteCustomerExtendedRequest})
            ' With no ByRef parameters, Invoke returns a one-element array, so index 0 holds the
            ' entire deserialized result. Under Option Strict the CType throws
            ' InvalidCastException if that object is of any other type.
            Return CType(results(0),DeleteCustomerExtendedResponse)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards Nothing as the user state, so the UserState seen by
        ''' the DeleteCustomerExtendedCompleted handler is Nothing.
        ''' </summary>
        Public Overloads Sub DeleteCustomerExtendedAsync(ByVal DeleteCustomerExtendedRequest As DeleteCustomerExtendedRequest)
            Me.DeleteCustomerExtendedAsync(DeleteCustomerExtendedRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back unchanged as UserState in the completion event args, which lets
        ''' a caller match each completion to the call that started it; the same object can be
        ''' passed to CancelAsync to cancel that call.
        ''' </summary>
        Public Overloads Sub DeleteCustomerExtendedAsync(ByVal DeleteCustomerExtendedRequest As DeleteCustomerExtendedRequest, ByVal userState As Object)
            ' The callback delegate is built only when the field is still Nothing, so every later
            ' call on this instance hands InvokeAsync the one stored delegate.
            If (Me.DeleteCustomerExtendedOperationCompleted Is Nothing) Then
                Me.DeleteCustomerExtendedOperationCompleted = AddressOf Me.OnDeleteCustomerExtendedOperationCompleted
            End If
            ' InvokeAsync returns at once. This Sub has no SOAP attributes of its own, so the
            ' string "DeleteCustomerExtended" is what ties the call to the header, action and
            ' binding declared on the synchronous DeleteCustomerExtended function.
            Me.InvokeAsync("DeleteCustomerExtended", New Object() {DeleteCustomerExtendedRequest}, Me.DeleteCustomerExtendedOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteCustomerExtendedOperationCompleted(ByVal arg As Object)
            ' The check on the hidden event field means the args object is only built when at
            ' least one handler is attached.
            If (Not (Me.DeleteCustomerExtendedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteCustomerExtendedCompleted(Me, New DeleteCustomerExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared with the same header, binding and namespace settings as the other operations,
        ''' so the GetCustomerBillingRequest object becomes the body element as it is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCustomerBilling", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCustomerBilling(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal GetCustomerBillingRequest As GetCustomerBillingRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> GetCustomerBillingResponse
            ' Blocking call; the returned array holds exactly one element here because the method
            ' has no ByRef parameters.
            Dim results() As Object = Me.Invoke("GetCustomerBilling", New Object() {GetCustomerBillingRequest})
            Return CType(results(0),GetCustomerBillingResponse)
        End Function
        
        ''' <summary>
        ''' Trace of this overload: GetCustomerBillingAsync(req) calls GetCustomerBillingAsync(req,
        ''' Nothing), which queues InvokeAsync("GetCustomerBilling", {req}, callback, Nothing), and
        ''' the GetCustomerBillingCompleted handler later sees UserState = Nothing.
        ''' </summary>
        Public Overloads Sub GetCustomerBillingAsync(ByVal GetCustomerBillingRequest As GetCustomerBillingRequest)
            Me.GetCustomerBillingAsync(GetCustomerBillingRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerBillingAsync(ByVal GetCustomerBillingRequest As GetCustomerBillingRequest, ByVal userState As Object)
            ' Lazy creation of the completion delegate; clearing this field would only cause a new
            ' delegate to be built on the next call.
            If (Me.GetCustomerBillingOperationCompleted Is Nothing) Then
                Me.GetCustomerBillingOperationCompleted = AddressOf Me.OnGetCustomerBillingOperationCompleted
            End If
            Me.InvokeAsync("GetCustomerBilling", New Object() {GetCustomerBillingRequest}, Me.GetCustomerBillingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once per finished GetCustomerBillingAsync call, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub OnGetCustomerBillingOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerBillingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerBillingCompleted(Me, New GetCustomerBillingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CalculateOrder follows the same request/response pattern; the service's answer arrives
        ''' as a CalculateOrderResponse deserialized from the reply body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CalculateOrder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CalculateOrder(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CalculateOrderRequest As CalculateOrderRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CalculateOrderResponse
            ' Any network error or SOAP fault is thrown to the caller from this line, and nothing
            ' is returned.
            Dim results() As Object = Me.Invoke("CalculateOrder", New Object() {CalculateOrderRequest})
            Return CType(results(0),CalculateOrderResponse)
        End Function
        
        Public Overloads Sub CalculateOrderAsync(ByVal CalculateOrderRequest As CalculateOrderRequest)
            Me.CalculateOrderAsync(CalculateOrderRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Calls may overlap. For example, CalculateOrderAsync(reqA, "a") and
        ''' CalculateOrderAsync(reqB, "b") each raise CalculateOrderCompleted once, in whichever
        ''' order the replies arrive, and UserState "a" or "b" tells the handler which one finished.
        ''' </summary>
        Public Overloads Sub CalculateOrderAsync(ByVal CalculateOrderRequest As CalculateOrderRequest, ByVal userState As Object)
            If (Me.CalculateOrderOperationCompleted Is Nothing) Then
                Me.CalculateOrderOperationCompleted = AddressOf Me.OnCalculateOrderOperationCompleted
            End If
            Me.InvokeAsync("CalculateOrder", New Object() {CalculateOrderRequest}, Me.CalculateOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion callback is posted through the synchronization context that was current
        ''' when InvokeAsync was called, so in a UI application this handler and the event it raises
        ''' run on the UI thread.
        ''' </summary>
        Private Sub OnCalculateOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.CalculateOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalculateOrderCompleted(Me, New CalculateOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CreateAutoOrder uses the same SOAP settings; only the action URI and the request and
        ''' response types differ from its neighbours.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateAutoOrder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateAutoOrder(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreateAutoOrderRequest As CreateAutoOrderRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreateAutoOrderResponse
            ' Synchronous path: the thread waits here for the CreateAutoOrder reply.
            Dim results() As Object = Me.Invoke("CreateAutoOrder", New Object() {CreateAutoOrderRequest})
            Return CType(results(0),CreateAutoOrderResponse)
        End Function
        
        Public Overloads Sub CreateAutoOrderAsync(ByVal CreateAutoOrderRequest As CreateAutoOrderRequest)
            Me.CreateAutoOrderAsync(CreateAutoOrderRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the lazy-delegate step used by every Async overload; the delegate stored for
        ''' CreateAutoOrder is separate from those of the other operations.
        ''' </summary>
        Public Overloads Sub CreateAutoOrderAsync(ByVal CreateAutoOrderRequest As CreateAutoOrderRequest, ByVal userState As Object)
            If (Me.CreateAutoOrderOperationCompleted Is Nothing) Then
                Me.CreateAutoOrderOperationCompleted = AddressOf Me.OnCreateAutoOrderOperationCompleted
            End If
            Me.InvokeAsync("CreateAutoOrder", New Object() {CreateAutoOrderRequest}, Me.CreateAutoOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateAutoOrderOperationCompleted(ByVal arg As Object)
            ' With no CreateAutoOrderCompleted subscriber the outcome of the call, success or
            ' error, is not reported anywhere.
            If (Not (Me.CreateAutoOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateAutoOrderCompleted(Me, New CreateAutoOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CreateCustomer sends CreateCustomerRequest as the bare body and expects a
        ''' CreateCustomerResponse element back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateCustomer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateCustomer(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreateCustomerRequest As CreateCustomerRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreateCustomerResponse
            Dim results() As Object = Me.Invoke("CreateCustomer", New Object() {CreateCustomerRequest})
            ' A reply whose body deserializes to another type fails this cast under Option Strict.
            Return CType(results(0),CreateCustomerResponse)
        End Function
        
        Public Overloads Sub CreateCustomerAsync(ByVal CreateCustomerRequest As CreateCustomerRequest)
            Me.CreateCustomerAsync(CreateCustomerRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is optional context for the caller and is not sent to the service; only
        ''' CreateCustomerRequest is serialized.
        ''' </summary>
        Public Overloads Sub CreateCustomerAsync(ByVal CreateCustomerRequest As CreateCustomerRequest, ByVal userState As Object)
            If (Me.CreateCustomerOperationCompleted Is Nothing) Then
                Me.CreateCustomerOperationCompleted = AddressOf Me.OnCreateCustomerOperationCompleted
            End If
            Me.InvokeAsync("CreateCustomer", New Object() {CreateCustomerRequest}, Me.CreateCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateCustomerOperationCompleted(ByVal arg As Object)
            ' Guard on the hidden event field; the result is raised as CreateCustomerCompleted
            ' only when someone listens.
            If (Not (Me.CreateCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateCustomerCompleted(Me, New CreateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetPayments queries through the same header-bearing SOAP call as the create operations;
        ''' the shape of the query lives entirely in GetPaymentsRequest.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetPayments", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetPayments(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal GetPaymentsRequest As GetPaymentsRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> GetPaymentsResponse
            ' The single element at index 0 is the deserialized GetPaymentsResponse.
            Dim results() As Object = Me.Invoke("GetPayments", New Object() {GetPaymentsRequest})
            Return CType(results(0),GetPaymentsResponse)
        End Function
        
        Public Overloads Sub GetPaymentsAsync(ByVal GetPaymentsRequest As GetPaymentsRequest)
            Me.GetPaymentsAsync(GetPaymentsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same completion flow as the other operations: InvokeAsync, then
        ''' OnGetPaymentsOperationCompleted, then the GetPaymentsCompleted event.
        ''' </summary>
        Public Overloads Sub GetPaymentsAsync(ByVal GetPaymentsRequest As GetPaymentsRequest, ByVal userState As Object)
            If (Me.GetPaymentsOperationCompleted Is Nothing) Then
                Me.GetPaymentsOperationCompleted = AddressOf Me.OnGetPaymentsOperationCompleted
            End If
            Me.InvokeAsync("GetPayments", New Object() {GetPaymentsRequest}, Me.GetPaymentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPaymentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPaymentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values from InvokeCompletedEventArgs are wrapped unchanged, so Error
                ' set by the framework reaches the handler as is.
                RaiseEvent GetPaymentsCompleted(Me, New GetPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CreatePayment returns CreatePaymentResponse, the same response type that
        ''' CreatePaymentWallet further down returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreatePayment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreatePayment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreatePaymentRequest As CreatePaymentRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreatePaymentResponse
            ' Blocking call with the CreatePayment action; it throws on fault instead of returning
            ' a partial result.
            Dim results() As Object = Me.Invoke("CreatePayment", New Object() {CreatePaymentRequest})
            Return CType(results(0),CreatePaymentResponse)
        End Function
        
        Public Overloads Sub CreatePaymentAsync(ByVal CreatePaymentRequest As CreatePaymentRequest)
            Me.CreatePaymentAsync(CreatePaymentRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The stored delegate for CreatePayment is independent of the one for CreatePaymentWallet,
        ''' even though both operations share a response type.
        ''' </summary>
        Public Overloads Sub CreatePaymentAsync(ByVal CreatePaymentRequest As CreatePaymentRequest, ByVal userState As Object)
            If (Me.CreatePaymentOperationCompleted Is Nothing) Then
                Me.CreatePaymentOperationCompleted = AddressOf Me.OnCreatePaymentOperationCompleted
            End If
            Me.InvokeAsync("CreatePayment", New Object() {CreatePaymentRequest}, Me.CreatePaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreatePaymentOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreatePaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args are built from invokeArgs.Results, which holds the same
                ' one-element array that the synchronous path reads at index 0.
                RaiseEvent CreatePaymentCompleted(Me, New CreatePaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CreatePayout sends a CreatePayoutRequest body under the shared header and literal
        ''' binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreatePayout", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreatePayout(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreatePayoutRequest As CreatePayoutRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreatePayoutResponse
            ' The name passed here must stay in step with the function name, and also with the
            ' string used by CreatePayoutAsync below.
            Dim results() As Object = Me.Invoke("CreatePayout", New Object() {CreatePayoutRequest})
            Return CType(results(0),CreatePayoutResponse)
        End Function
        
        Public Overloads Sub CreatePayoutAsync(ByVal CreatePayoutRequest As CreatePayoutRequest)
            Me.CreatePayoutAsync(CreatePayoutRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync reads the SOAP metadata of the CreatePayout function by name, so renaming
        ''' that function without updating both strings breaks both paths.
        ''' </summary>
        Public Overloads Sub CreatePayoutAsync(ByVal CreatePayoutRequest As CreatePayoutRequest, ByVal userState As Object)
            If (Me.CreatePayoutOperationCompleted Is Nothing) Then
                Me.CreatePayoutOperationCompleted = AddressOf Me.OnCreatePayoutOperationCompleted
            End If
            Me.InvokeAsync("CreatePayout", New Object() {CreatePayoutRequest}, Me.CreatePayoutOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreatePayoutOperationCompleted(ByVal arg As Object)
            ' No subscriber means the callback ends without raising anything.
            If (Not (Me.CreatePayoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreatePayoutCompleted(Me, New CreatePayoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CreateBill follows the shared pattern, with a CreateBillRequest body and a
        ''' CreateBillResponse reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateBill", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateBill(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreateBillRequest As CreateBillRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreateBillResponse
            ' Thrown exceptions from the service or the transport propagate to the caller of
            ' CreateBill.
            Dim results() As Object = Me.Invoke("CreateBill", New Object() {CreateBillRequest})
            Return CType(results(0),CreateBillResponse)
        End Function
        
        Public Overloads Sub CreateBillAsync(ByVal CreateBillRequest As CreateBillRequest)
            Me.CreateBillAsync(CreateBillRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing a distinct userState per CreateBillAsync call is how a handler can tell
        ''' concurrent bills apart, since every completion goes to the same CreateBillCompleted
        ''' event.
        ''' </summary>
        Public Overloads Sub CreateBillAsync(ByVal CreateBillRequest As CreateBillRequest, ByVal userState As Object)
            If (Me.CreateBillOperationCompleted Is Nothing) Then
                Me.CreateBillOperationCompleted = AddressOf Me.OnCreateBillOperationCompleted
            End If
            Me.InvokeAsync("CreateBill", New Object() {CreateBillRequest}, Me.CreateBillOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateBillOperationCompleted(ByVal arg As Object)
            ' The guard avoids building CreateBillCompletedEventArgs when nothing would receive
            ' it.
            If (Not (Me.CreateBillCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateBillCompleted(Me, New CreateBillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request type is CreatePaymentWalletRequest, but the declared reply type is
        ''' CreatePaymentResponse, so code that handles CreatePayment results can read this one the
        ''' same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreatePaymentWallet", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreatePaymentWallet(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreatePaymentWalletRequest As CreatePaymentWalletRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreatePaymentResponse
            Dim results() As Object = Me.Invoke("CreatePaymentWallet", New Object() {CreatePaymentWalletRequest})
            ' The cast targets CreatePaymentResponse, matching the declared return type rather
            ' than a wallet-specific type.
            Return CType(results(0),CreatePaymentResponse)
        End Function
        
        Public Overloads Sub CreatePaymentWalletAsync(ByVal CreatePaymentWalletRequest As CreatePaymentWalletRequest)
            Me.CreatePaymentWalletAsync(CreatePaymentWalletRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The action string "CreatePaymentWallet" selects the metadata of the CreatePaymentWallet
        ''' function, including its CreatePaymentResponse return type.
        ''' </summary>
        Public Overloads Sub CreatePaymentWalletAsync(ByVal CreatePaymentWalletRequest As CreatePaymentWalletRequest, ByVal userState As Object)
            If (Me.CreatePaymentWalletOperationCompleted Is Nothing) Then
                Me.CreatePaymentWalletOperationCompleted = AddressOf Me.OnCreatePaymentWalletOperationCompleted
            End If
            Me.InvokeAsync("CreatePaymentWallet", New Object() {CreatePaymentWalletRequest}, Me.CreatePaymentWalletOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreatePaymentWalletOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreatePaymentWalletCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raised args are CreatePaymentWalletCompletedEventArgs, which keeps wallet
                ' completions on their own event apart from CreatePaymentCompleted.
                RaiseEvent CreatePaymentWalletCompleted(Me, New CreatePaymentWalletCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CreatePaymentPointAccount uses the same header, action namespace and bare literal body
        ''' as every other operation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreatePaymentPointAccount", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreatePaymentPointAccount(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreatePaymentPointAccountRequest As CreatePaymentPointAccountRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreatePaymentPointAccountResponse
            ' The request object is the only element of the parameter array because the binding is
            ' Bare and the method takes a single parameter.
            Dim results() As Object = Me.Invoke("CreatePaymentPointAccount", New Object() {CreatePaymentPointAccountRequest})
            Return CType(results(0),CreatePaymentPointAccountResponse)
        End Function
        
        Public Overloads Sub CreatePaymentPointAccountAsync(ByVal CreatePaymentPointAccountRequest As CreatePaymentPointAccountRequest)
            Me.CreatePaymentPointAccountAsync(CreatePaymentPointAccountRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is created on the first async call and then reused for every
        ''' later CreatePaymentPointAccount call.
        ''' </summary>
        Public Overloads Sub CreatePaymentPointAccountAsync(ByVal CreatePaymentPointAccountRequest As CreatePaymentPointAccountRequest, ByVal userState As Object)
            If (Me.CreatePaymentPointAccountOperationCompleted Is Nothing) Then
                Me.CreatePaymentPointAccountOperationCompleted = AddressOf Me.OnCreatePaymentPointAccountOperationCompleted
            End If
            Me.InvokeAsync("CreatePaymentPointAccount", New Object() {CreatePaymentPointAccountRequest}, Me.CreatePaymentPointAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreatePaymentPointAccountOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached; otherwise the callback returns
            ' without doing anything.
            If (Not (Me.CreatePaymentPointAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreatePaymentPointAccountCompleted(Me, New CreatePaymentPointAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CreatePaymentCheck maps the CreatePaymentCheckRequest body to a
        ''' CreatePaymentCheckResponse reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreatePaymentCheck", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreatePaymentCheck(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreatePaymentCheckRequest As CreatePaymentCheckRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreatePaymentCheckResponse
            ' The thread waits here until the service replies, faults or the request times out.
            Dim results() As Object = Me.Invoke("CreatePaymentCheck", New Object() {CreatePaymentCheckRequest})
            Return CType(results(0),CreatePaymentCheckResponse)
        End Function
        
        Public Overloads Sub CreatePaymentCheckAsync(ByVal CreatePaymentCheckRequest As CreatePaymentCheckRequest)
            Me.CreatePaymentCheckAsync(CreatePaymentCheckRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Every CreatePaymentCheckAsync call on this instance shares one stored callback, and
        ''' userState is what distinguishes them at completion.
        ''' </summary>
        Public Overloads Sub CreatePaymentCheckAsync(ByVal CreatePaymentCheckRequest As CreatePaymentCheckRequest, ByVal userState As Object)
            If (Me.CreatePaymentCheckOperationCompleted Is Nothing) Then
                Me.CreatePaymentCheckOperationCompleted = AddressOf Me.OnCreatePaymentCheckOperationCompleted
            End If
            Me.InvokeAsync("CreatePaymentCheck", New Object() {CreatePaymentCheckRequest}, Me.CreatePaymentCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreatePaymentCheckOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreatePaymentCheckCompletedEvent) Is Nothing) Then
                ' The cast assumes InvokeAsync always passes InvokeCompletedEventArgs, which is
                ' what it hands to the callback it was given.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreatePaymentCheckCompleted(Me, New CreatePaymentCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CreateExpectedPayment uses the shared binding; it differs only in its action URI and its
        ''' request and response types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateExpectedPayment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateExpectedPayment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreateExpectedPaymentRequest As CreateExpectedPaymentRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreateExpectedPaymentResponse
            ' The one-element array holds the reply, and index 0 is cast below.
            Dim results() As Object = Me.Invoke("CreateExpectedPayment", New Object() {CreateExpectedPaymentRequest})
            Return CType(results(0),CreateExpectedPaymentResponse)
        End Function
        
        Public Overloads Sub CreateExpectedPaymentAsync(ByVal CreateExpectedPaymentRequest As CreateExpectedPaymentRequest)
            Me.CreateExpectedPaymentAsync(CreateExpectedPaymentRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Trace: CreateExpectedPaymentAsync(req, ctx) stores the callback if needed, sends
        ''' asynchronously, and later raises CreateExpectedPaymentCompleted with UserState = ctx.
        ''' </summary>
        Public Overloads Sub CreateExpectedPaymentAsync(ByVal CreateExpectedPaymentRequest As CreateExpectedPaymentRequest, ByVal userState As Object)
            If (Me.CreateExpectedPaymentOperationCompleted Is Nothing) Then
                Me.CreateExpectedPaymentOperationCompleted = AddressOf Me.OnCreateExpectedPaymentOperationCompleted
            End If
            Me.InvokeAsync("CreateExpectedPayment", New Object() {CreateExpectedPaymentRequest}, Me.CreateExpectedPaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateExpectedPaymentOperationCompleted(ByVal arg As Object)
            ' Without a CreateExpectedPaymentCompleted subscriber the reply and any error it
            ' carries are discarded.
            If (Not (Me.CreateExpectedPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateExpectedPaymentCompleted(Me, New CreateExpectedPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetCustomReport sends its report parameters inside GetCustomReportRequest; the proxy
        ''' adds nothing besides the authentication header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCustomReport", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCustomReport(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal GetCustomReportRequest As GetCustomReportRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> GetCustomReportResponse
            ' A large report is read in full before this call returns, since Invoke deserializes
            ' the whole reply body.
            Dim results() As Object = Me.Invoke("GetCustomReport", New Object() {GetCustomReportRequest})
            Return CType(results(0),GetCustomReportResponse)
        End Function
        
        Public Overloads Sub GetCustomReportAsync(ByVal GetCustomReportRequest As GetCustomReportRequest)
            Me.GetCustomReportAsync(GetCustomReportRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous path keeps the calling thread free while the report is produced, and
        ''' the result arrives through GetCustomReportCompleted.
        ''' </summary>
        Public Overloads Sub GetCustomReportAsync(ByVal GetCustomReportRequest As GetCustomReportRequest, ByVal userState As Object)
            If (Me.GetCustomReportOperationCompleted Is Nothing) Then
                Me.GetCustomReportOperationCompleted = AddressOf Me.OnGetCustomReportOperationCompleted
            End If
            Me.InvokeAsync("GetCustomReport", New Object() {GetCustomReportRequest}, Me.GetCustomReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapped args carry invokeArgs.Results, the same array whose index 0 the
                ' synchronous GetCustomReport returns.
                RaiseEvent GetCustomReportCompleted(Me, New GetCustomReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetReport follows the same pattern, with a GetReportRequest body and a GetReportResponse
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetReport", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetReport(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal GetReportRequest As GetReportRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> GetReportResponse
            ' Invoke locates this operation's SOAP settings by the name "GetReport", so the string
            ' must match the function name.
            Dim results() As Object = Me.Invoke("GetReport", New Object() {GetReportRequest})
            Return CType(results(0),GetReportResponse)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state to the two-argument GetReportAsync overload, so the
        ''' completion event carries UserState = Nothing.
        ''' </summary>
        Public Overloads Sub GetReportAsync(ByVal GetReportRequest As GetReportRequest)
            Me.GetReportAsync(GetReportRequest, Nothing)
        End Sub
        
    End Class
    
End Namespace
