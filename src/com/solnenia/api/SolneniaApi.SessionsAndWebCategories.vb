' Wraps remote SOAP operations as methods of a client proxy built on SoapHttpClientProtocol,
' covering point, subscription, session, shopping, opt-out and web category requests. Every
' operation follows one pattern: a blocking method calls Invoke and casts the single Bare result,
' a pair of Async overloads starts InvokeAsync with a lazily created callback for that operation,
' and the callback turns the raw InvokeCompletedEventArgs into a typed completed event. Every call
' sends the ApiAuthenticationValue member as a SOAP header, so that member, together with the
' proxy's Url and Timeout, is the state that all operations share. Whatever the header member
' holds when a call starts is what that call sends. The blocking and asynchronous forms of one
' operation do not depend on each other.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    Partial Public Class SolneniaApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' SoapHeaderAttribute names the ApiAuthenticationValue member, and its value is serialized
        ''' into the header of each request at the moment of the call. SoapDocumentMethodAttribute
        ''' supplies the SOAPAction URI. Literal use means the body is plain schema XML with no SOAP
        ''' encoding. Bare style means the request object itself becomes the only child of the body,
        ''' not an element named after the method. The XmlElementAttribute namespaces place both the
        ''' request and the response elements in the service namespace, so a reply in any other
        ''' namespace is not recognized as the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreatePointTransaction", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreatePointTransaction(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreatePointTransactionRequest As CreatePointTransactionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreatePointTransactionResponse
            ' Invoke finds the attributes above through the .NET method name in this string, not
            ' through the action URI, so the string has to change whenever the method is renamed.
            ' A SOAP fault or transport error comes out of this call as an exception, and nothing
            ' here catches it.
            Dim results() As Object = Me.Invoke("CreatePointTransaction", New Object() {CreatePointTransactionRequest})
            ' With Bare style the result array holds a single entry, the deserialized response
            ' element, at index zero.
            Return CType(results(0),CreatePointTransactionResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so a handler of the completed event cannot tell this
        ''' call apart from other calls made through this overload.
        ''' </summary>
        Public Overloads Sub CreatePointTransactionAsync(ByVal CreatePointTransactionRequest As CreatePointTransactionRequest)
            ' Forwarding to the two-argument overload means both entry points share one callback
            ' field and one completed event. The only difference is that this one passes no state
            ' of its own.
            Me.CreatePointTransactionAsync(CreatePointTransactionRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The response and any failure arrive only through
        ''' CreatePointTransactionCompleted, never as an exception here.
        ''' </summary>
        Public Overloads Sub CreatePointTransactionAsync(ByVal CreatePointTransactionRequest As CreatePointTransactionRequest, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused by every later call of
            ' this operation on the same proxy instance.
            If (Me.CreatePointTransactionOperationCompleted Is Nothing) Then
                ' AddressOf binds the callback to this proxy instance, so the completion raises
                ' events on the same object that started the call. A second proxy instance builds
                ' its own delegate.
                Me.CreatePointTransactionOperationCompleted = AddressOf Me.OnCreatePointTransactionOperationCompleted
            End If
            ' The completion is posted through the synchronization context captured at this point,
            ' so a call started on the Windows Forms UI thread also completes on it. A non-Nothing
            ' userState that a pending call is still using is rejected, so calls that overlap need
            ' distinct state objects.
            Me.InvokeAsync("CreatePointTransaction", New Object() {CreatePointTransactionRequest}, Me.CreatePointTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each asynchronous call, after the response, a failure or a cancellation.
        ''' </summary>
        Private Sub OnCreatePointTransactionOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result and any error from the call are discarded
            ' silently.
            If (Not (Me.CreatePointTransactionCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync hands this callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged, so handlers should check
                ' Error and Cancelled before they read the result.
                RaiseEvent CreatePointTransactionCompleted(Me, New CreatePointTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The header, action and Bare rules described for CreatePointTransaction apply to this
        ''' operation and to every one below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetPointAccount", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetPointAccount(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetPointAccountRequest As GetPointAccountRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetPointAccountResponse
            ' The string must match the method name GetPointAccount for Invoke to find the
            ' attributes.
            Dim results() As Object = Me.Invoke("GetPointAccount", New Object() {GetPointAccountRequest})
            ' CType converts by reference here. A Nothing entry passes through as Nothing, while
            ' an entry of any other type would throw InvalidCastException rather than return a
            ' wrong object.
            Return CType(results(0),GetPointAccountResponse)
        End Function
        
        ''' <summary>
        ''' Same forwarding as CreatePointTransactionAsync. The call carries Nothing as its state.
        ''' </summary>
        Public Overloads Sub GetPointAccountAsync(ByVal GetPointAccountRequest As GetPointAccountRequest)
            Me.GetPointAccountAsync(GetPointAccountRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares its delegate across calls in the same way as CreatePointTransactionAsync.
        ''' Overlapping calls need distinct userState objects.
        ''' </summary>
        Public Overloads Sub GetPointAccountAsync(ByVal GetPointAccountRequest As GetPointAccountRequest, ByVal userState As Object)
            ' The field stays Nothing until the first asynchronous GetPointAccount call, so a
            ' proxy used only in blocking form never creates this delegate.
            If (Me.GetPointAccountOperationCompleted Is Nothing) Then
                Me.GetPointAccountOperationCompleted = AddressOf Me.OnGetPointAccountOperationCompleted
            End If
            ' The one-element array must line up with the parameters of GetPointAccount, because
            ' InvokeAsync reads that method's attributes through the name in the first argument
            ' and serializes the array against them.
            Me.InvokeAsync("GetPointAccount", New Object() {GetPointAccountRequest}, Me.GetPointAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPointAccountOperationCompleted(ByVal arg As Object)
            ' VB stores the delegate behind the GetPointAccountCompleted event in an implicit
            ' field named with an Event suffix. Testing that field for Nothing is how this code
            ' learns whether any handler is attached.
            If (Not (Me.GetPointAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on whole. It is the same one-element array that the blocking
                ' form indexes at zero.
                RaiseEvent GetPointAccountCompleted(Me, New GetPointAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is sent in the SOAPAction HTTP header, which document-style services
        ''' commonly use to choose the operation. Changing the URI here changes what the service is
        ''' asked to run.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetSubscription", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetSubscription(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetSubscriptionRequest As GetSubscriptionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetSubscriptionResponse
            ' Blocks until the service answers or the proxy's Timeout runs out. On the UI thread
            ' this freezes the form for that time.
            Dim results() As Object = Me.Invoke("GetSubscription", New Object() {GetSubscriptionRequest})
            ' Reaching this line means there was no fault and no transport error, because either
            ' one would already have thrown from Invoke.
            Return CType(results(0),GetSubscriptionResponse)
        End Function
        
        Public Overloads Sub GetSubscriptionAsync(ByVal GetSubscriptionRequest As GetSubscriptionRequest)
            ' A request started here cannot be singled out later, because the only state that
            ' identifies it is Nothing.
            Me.GetSubscriptionAsync(GetSubscriptionRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetSubscriptionAsync(ByVal GetSubscriptionRequest As GetSubscriptionRequest, ByVal userState As Object)
            If (Me.GetSubscriptionOperationCompleted Is Nothing) Then
                Me.GetSubscriptionOperationCompleted = AddressOf Me.OnGetSubscriptionOperationCompleted
            End If
            ' A distinct userState also lets CancelAsync target this request later. The completion
            ' then arrives with Cancelled set instead of a response.
            Me.InvokeAsync("GetSubscription", New Object() {GetSubscriptionRequest}, Me.GetSubscriptionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSubscriptionOperationCompleted(ByVal arg As Object)
            ' The check runs when the call completes, not when it starts. A handler attached after
            ' GetSubscriptionAsync returns but before the reply arrives still receives the result.
            If (Not (Me.GetSubscriptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSubscriptionCompleted(Me, New GetSubscriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A SoapHeaderAttribute with no Direction uses the default In. The header value therefore
        ''' travels only from client to service, and nothing from the reply is written back into
        ''' ApiAuthenticationValue.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/Validate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function Validate(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ValidateRequest As ValidateRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ValidateResponse
            ' The string must match the method name Validate. Any fault the service returns comes
            ' out of this call as an exception.
            Dim results() As Object = Me.Invoke("Validate", New Object() {ValidateRequest})
            ' As with the other operations, the caller receives the typed response object only
            ' after Invoke has deserialized the whole reply.
            Return CType(results(0),ValidateResponse)
        End Function
        
        Public Overloads Sub ValidateAsync(ByVal ValidateRequest As ValidateRequest)
            Me.ValidateAsync(ValidateRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several ValidateAsync calls may be in flight at once. Each completion runs the same
        ''' OnValidateOperationCompleted, and only the userState tells the calls apart.
        ''' </summary>
        Public Overloads Sub ValidateAsync(ByVal ValidateRequest As ValidateRequest, ByVal userState As Object)
            If (Me.ValidateOperationCompleted Is Nothing) Then
                Me.ValidateOperationCompleted = AddressOf Me.OnValidateOperationCompleted
            End If
            Me.InvokeAsync("Validate", New Object() {ValidateRequest}, Me.ValidateOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args carry the raw Results array even when Error is set or the
                ' call was cancelled.
                RaiseEvent ValidateCompleted(Me, New ValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request element name comes from the request type and the namespace given here.
        ''' Renaming the request type without adjusting its serialization attributes could change
        ''' the element the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/VerifyAddress", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function VerifyAddress(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal VerifyAddressRequest As VerifyAddressRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> VerifyAddressResponse
            ' The string must match the method name VerifyAddress. The caller gets the
            ' deserialized VerifyAddressResponse, or Nothing if the body carries no response
            ' element.
            Dim results() As Object = Me.Invoke("VerifyAddress", New Object() {VerifyAddressRequest})
            Return CType(results(0),VerifyAddressResponse)
        End Function
        
        Public Overloads Sub VerifyAddressAsync(ByVal VerifyAddressRequest As VerifyAddressRequest)
            Me.VerifyAddressAsync(VerifyAddressRequest, Nothing)
        End Sub
        
        Public Overloads Sub VerifyAddressAsync(ByVal VerifyAddressRequest As VerifyAddressRequest, ByVal userState As Object)
            If (Me.VerifyAddressOperationCompleted Is Nothing) Then
                Me.VerifyAddressOperationCompleted = AddressOf Me.OnVerifyAddressOperationCompleted
            End If
            ' The request is serialized when the call is sent, not at this line. Changing the
            ' VerifyAddressRequest object right after this call returns can therefore change what
            ' is sent.
            Me.InvokeAsync("VerifyAddress", New Object() {VerifyAddressRequest}, Me.VerifyAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnVerifyAddressOperationCompleted(ByVal arg As Object)
            ' The event fires wherever the captured synchronization context posts it. In a process
            ' with no UI context, that is a thread-pool thread, so handlers there must marshal any
            ' UI work themselves.
            If (Not (Me.VerifyAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VerifyAddressCompleted(Me, New VerifyAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The opt-out operations change data on the service. A return from the blocking form means
        ''' the service replied without a SOAP fault.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/OptOutEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function OptOutEmail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal OptOutEmailRequest As OptOutEmailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> OptOutEmailResponse
            ' The string must match the method name OptOutEmail.
            Dim results() As Object = Me.Invoke("OptOutEmail", New Object() {OptOutEmailRequest})
            ' If Invoke throws a timeout after the request has left, the opt-out may already have
            ' been applied. A retry then sends it again, because the proxy cannot tell whether the
            ' first request arrived.
            Return CType(results(0),OptOutEmailResponse)
        End Function
        
        Public Overloads Sub OptOutEmailAsync(ByVal OptOutEmailRequest As OptOutEmailRequest)
            Me.OptOutEmailAsync(OptOutEmailRequest, Nothing)
        End Sub
        
        Public Overloads Sub OptOutEmailAsync(ByVal OptOutEmailRequest As OptOutEmailRequest, ByVal userState As Object)
            If (Me.OptOutEmailOperationCompleted Is Nothing) Then
                Me.OptOutEmailOperationCompleted = AddressOf Me.OnOptOutEmailOperationCompleted
            End If
            ' An asynchronous opt-out still changes data on the service even when no handler is
            ' attached to OptOutEmailCompleted. In that case only the reply is lost.
            Me.InvokeAsync("OptOutEmail", New Object() {OptOutEmailRequest}, Me.OptOutEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnOptOutEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.OptOutEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OptOutEmailCompleted(Me, New OptOutEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/OptOutSms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function OptOutSms(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal OptOutSmsRequest As OptOutSmsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> OptOutSmsResponse
            ' The string must match the method name OptOutSms.
            Dim results() As Object = Me.Invoke("OptOutSms", New Object() {OptOutSmsRequest})
            ' The returned OptOutSmsResponse is the only confirmation the caller gets. A Nothing
            ' result is not an error from the proxy's point of view.
            Return CType(results(0),OptOutSmsResponse)
        End Function
        
        Public Overloads Sub OptOutSmsAsync(ByVal OptOutSmsRequest As OptOutSmsRequest)
            Me.OptOutSmsAsync(OptOutSmsRequest, Nothing)
        End Sub
        
        Public Overloads Sub OptOutSmsAsync(ByVal OptOutSmsRequest As OptOutSmsRequest, ByVal userState As Object)
            If (Me.OptOutSmsOperationCompleted Is Nothing) Then
                Me.OptOutSmsOperationCompleted = AddressOf Me.OnOptOutSmsOperationCompleted
            End If
            ' Cancelling this call through CancelAsync stops the proxy from waiting for the reply.
            ' It cannot undo a request that the service has already received.
            Me.InvokeAsync("OptOutSms", New Object() {OptOutSmsRequest}, Me.OptOutSmsOperationCompleted, userState)
        End Sub
        
        Private Sub OnOptOutSmsOperationCompleted(ByVal arg As Object)
            If (Not (Me.OptOutSmsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OptOutSmsCompleted(Me, New OptOutSmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetShoppingCart", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetShoppingCart(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetShoppingCartRequest As GetShoppingCartRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetShoppingCartResponse
            ' The string must match the method name GetShoppingCart.
            Dim results() As Object = Me.Invoke("GetShoppingCart", New Object() {GetShoppingCartRequest})
            ' The cart comes back as a new object built from the reply on each call. Changing that
            ' object locally changes nothing on the service.
            Return CType(results(0),GetShoppingCartResponse)
        End Function
        
        Public Overloads Sub GetShoppingCartAsync(ByVal GetShoppingCartRequest As GetShoppingCartRequest)
            Me.GetShoppingCartAsync(GetShoppingCartRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetShoppingCartAsync(ByVal GetShoppingCartRequest As GetShoppingCartRequest, ByVal userState As Object)
            If (Me.GetShoppingCartOperationCompleted Is Nothing) Then
                Me.GetShoppingCartOperationCompleted = AddressOf Me.OnGetShoppingCartOperationCompleted
            End If
            ' Two overlapping GetShoppingCartAsync calls may complete in either order, because
            ' each is a separate HTTP request.
            Me.InvokeAsync("GetShoppingCart", New Object() {GetShoppingCartRequest}, Me.GetShoppingCartOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShoppingCartOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetShoppingCartCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the event, so a failed cart request still raises
                ' GetShoppingCartCompleted.
                RaiseEvent GetShoppingCartCompleted(Me, New GetShoppingCartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetWarehouses", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetWarehouses(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetWarehousesRequest As GetWarehousesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetWarehousesResponse
            ' The string must match the method name GetWarehouses.
            Dim results() As Object = Me.Invoke("GetWarehouses", New Object() {GetWarehousesRequest})
            ' Nothing here caches the warehouse list, so every call makes a new round trip to the
            ' service.
            Return CType(results(0),GetWarehousesResponse)
        End Function
        
        Public Overloads Sub GetWarehousesAsync(ByVal GetWarehousesRequest As GetWarehousesRequest)
            Me.GetWarehousesAsync(GetWarehousesRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetWarehousesAsync(ByVal GetWarehousesRequest As GetWarehousesRequest, ByVal userState As Object)
            If (Me.GetWarehousesOperationCompleted Is Nothing) Then
                Me.GetWarehousesOperationCompleted = AddressOf Me.OnGetWarehousesOperationCompleted
            End If
            Me.InvokeAsync("GetWarehouses", New Object() {GetWarehousesRequest}, Me.GetWarehousesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetWarehousesOperationCompleted(ByVal arg As Object)
            ' Calls that complete while no handler is attached are not replayed when a handler is
            ' added later.
            If (Not (Me.GetWarehousesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetWarehousesCompleted(Me, New GetWarehousesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetSession and SetSession are separate operations with their own request and response
        ''' types. Neither one calls the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetSession", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetSession(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetSessionRequest As GetSessionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetSessionResponse
            ' Nothing in the proxy keeps the returned session between calls. Each later call sends
            ' only what its own request and the header member carry.
            Dim results() As Object = Me.Invoke("GetSession", New Object() {GetSessionRequest})
            Return CType(results(0),GetSessionResponse)
        End Function
        
        Public Overloads Sub GetSessionAsync(ByVal GetSessionRequest As GetSessionRequest)
            Me.GetSessionAsync(GetSessionRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetSessionAsync(ByVal GetSessionRequest As GetSessionRequest, ByVal userState As Object)
            If (Me.GetSessionOperationCompleted Is Nothing) Then
                Me.GetSessionOperationCompleted = AddressOf Me.OnGetSessionOperationCompleted
            End If
            ' The name string must match GetSession, as for every other operation, or InvokeAsync
            ' cannot find the method attributes.
            Me.InvokeAsync("GetSession", New Object() {GetSessionRequest}, Me.GetSessionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSessionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSessionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetSessionCompleted is raised once for each GetSessionAsync call, whether that
                ' call succeeded, failed or was cancelled.
                RaiseEvent GetSessionCompleted(Me, New GetSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SetSession goes through the same authentication header as every other operation, so it
        ''' needs no extra credentials beyond those.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetSession", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetSession(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetSessionRequest As SetSessionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetSessionResponse
            ' The string must match the method name SetSession.
            Dim results() As Object = Me.Invoke("SetSession", New Object() {SetSessionRequest})
            ' A return here means the service accepted the request without a fault. The response
            ' contents are the only further detail the caller receives.
            Return CType(results(0),SetSessionResponse)
        End Function
        
        Public Overloads Sub SetSessionAsync(ByVal SetSessionRequest As SetSessionRequest)
            Me.SetSessionAsync(SetSessionRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetSessionAsync(ByVal SetSessionRequest As SetSessionRequest, ByVal userState As Object)
            If (Me.SetSessionOperationCompleted Is Nothing) Then
                Me.SetSessionOperationCompleted = AddressOf Me.OnSetSessionOperationCompleted
            End If
            ' If SetSessionAsync and GetSessionAsync are started one after the other, their
            ' completions can still arrive in either order, so a GetSession reply is not
            ' guaranteed to reflect the SetSession request.
            Me.InvokeAsync("SetSession", New Object() {SetSessionRequest}, Me.SetSessionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetSessionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetSessionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The SetSession result reaches handlers only through this event. The async
                ' overloads themselves never return it.
                RaiseEvent SetSessionCompleted(Me, New SetSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetItems", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetItems(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetItemsRequest As GetItemsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetItemsResponse
            ' The string must match the method name GetItems.
            Dim results() As Object = Me.Invoke("GetItems", New Object() {GetItemsRequest})
            ' Invoke reads and deserializes the whole response before this cast runs, so a large
            ' item list is held entirely in memory at this point.
            Return CType(results(0),GetItemsResponse)
        End Function
        
        Public Overloads Sub GetItemsAsync(ByVal GetItemsRequest As GetItemsRequest)
            Me.GetItemsAsync(GetItemsRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetItemsAsync(ByVal GetItemsRequest As GetItemsRequest, ByVal userState As Object)
            If (Me.GetItemsOperationCompleted Is Nothing) Then
                Me.GetItemsOperationCompleted = AddressOf Me.OnGetItemsOperationCompleted
            End If
            ' The request object is referenced from the argument array until the call completes,
            ' so the caller should not reuse it for another request in the meantime.
            Me.InvokeAsync("GetItems", New Object() {GetItemsRequest}, Me.GetItemsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetItemsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each GetItemsAsync call produces exactly one GetItemsCompleted event, carrying
                ' that call's own userState.
                RaiseEvent GetItemsCompleted(Me, New GetItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The method and the SOAP action are both named GetCompanyLanguages, but the request and
        ''' response types are GetLanguagesRequest and GetLanguagesResponse. The names used by
        ''' Invoke and by the delegate and event follow the method, not the types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCompanyLanguages", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCompanyLanguages(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetLanguagesRequest As GetLanguagesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetLanguagesResponse
            ' This string follows the method name GetCompanyLanguages, not the request type name.
            ' Changing it to match the type would make Invoke fail to find the method.
            Dim results() As Object = Me.Invoke("GetCompanyLanguages", New Object() {GetLanguagesRequest})
            ' The cast target is GetLanguagesResponse, the declared return type. No type named
            ' after the method is involved.
            Return CType(results(0),GetLanguagesResponse)
        End Function
        
        Public Overloads Sub GetCompanyLanguagesAsync(ByVal GetLanguagesRequest As GetLanguagesRequest)
            Me.GetCompanyLanguagesAsync(GetLanguagesRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion raises GetCompanyLanguagesCompleted with
        ''' GetCompanyLanguagesCompletedEventArgs, both named after the method.
        ''' </summary>
        Public Overloads Sub GetCompanyLanguagesAsync(ByVal GetLanguagesRequest As GetLanguagesRequest, ByVal userState As Object)
            If (Me.GetCompanyLanguagesOperationCompleted Is Nothing) Then
                Me.GetCompanyLanguagesOperationCompleted = AddressOf Me.OnGetCompanyLanguagesOperationCompleted
            End If
            ' The completion event args are named after the method, but the element they receive
            ' in Results is a GetLanguagesResponse.
            Me.InvokeAsync("GetCompanyLanguages", New Object() {GetLanguagesRequest}, Me.GetCompanyLanguagesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCompanyLanguagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCompanyLanguagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers of GetCompanyLanguagesCompleted are where the language list arrives for
                ' calls started through either async overload.
                RaiseEvent GetCompanyLanguagesCompleted(Me, New GetCompanyLanguagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates a web category on the service. Calling it twice with the same request sends two
        ''' separate create calls, because this proxy keeps no record of earlier calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateWebCategory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateWebCategory(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateWebCategoryRequest As CreateWebCategoryRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateWebCategoryResponse
            ' The string must match the method name CreateWebCategory.
            Dim results() As Object = Me.Invoke("CreateWebCategory", New Object() {CreateWebCategoryRequest})
            ' If the call times out after the request was sent, the category may already exist on
            ' the service. Retrying may then create a second category unless the service refuses
            ' duplicates.
            Return CType(results(0),CreateWebCategoryResponse)
        End Function
        
        Public Overloads Sub CreateWebCategoryAsync(ByVal CreateWebCategoryRequest As CreateWebCategoryRequest)
            Me.CreateWebCategoryAsync(CreateWebCategoryRequest, Nothing)
        End Sub
        
        Public Overloads Sub CreateWebCategoryAsync(ByVal CreateWebCategoryRequest As CreateWebCategoryRequest, ByVal userState As Object)
            If (Me.CreateWebCategoryOperationCompleted Is Nothing) Then
                Me.CreateWebCategoryOperationCompleted = AddressOf Me.OnCreateWebCategoryOperationCompleted
            End If
            ' Overlapping CreateWebCategoryAsync calls reach the service as independent requests,
            ' in no guaranteed order.
            Me.InvokeAsync("CreateWebCategory", New Object() {CreateWebCategoryRequest}, Me.CreateWebCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateWebCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateWebCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no handler attached, a failed create goes unnoticed by the caller, even
                ' though the service may or may not have created the category.
                RaiseEvent CreateWebCategoryCompleted(Me, New CreateWebCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateWebCategory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateWebCategory(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal UpdateWebCategoryRequest As UpdateWebCategoryRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> UpdateWebCategoryResponse
            ' The string must match the method name UpdateWebCategory.
            Dim results() As Object = Me.Invoke("UpdateWebCategory", New Object() {UpdateWebCategoryRequest})
            ' The typed response comes back only when no fault was raised. An update that the
            ' service rejects with a fault shows up as an exception from Invoke, not as a returned
            ' object.
            Return CType(results(0),UpdateWebCategoryResponse)
        End Function
        
        Public Overloads Sub UpdateWebCategoryAsync(ByVal UpdateWebCategoryRequest As UpdateWebCategoryRequest)
            Me.UpdateWebCategoryAsync(UpdateWebCategoryRequest, Nothing)
        End Sub
        
        Public Overloads Sub UpdateWebCategoryAsync(ByVal UpdateWebCategoryRequest As UpdateWebCategoryRequest, ByVal userState As Object)
            If (Me.UpdateWebCategoryOperationCompleted Is Nothing) Then
                Me.UpdateWebCategoryOperationCompleted = AddressOf Me.OnUpdateWebCategoryOperationCompleted
            End If
            ' The update request travels with the header value held when this line runs. Changing
            ' ApiAuthenticationValue afterwards does not affect a call that has already started.
            Me.InvokeAsync("UpdateWebCategory", New Object() {UpdateWebCategoryRequest}, Me.UpdateWebCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateWebCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateWebCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UpdateWebCategoryCompleted reports success, failure or cancellation for each
                ' asynchronous update, with the same pass-through of Error, Cancelled and
                ' UserState.
                RaiseEvent UpdateWebCategoryCompleted(Me, New UpdateWebCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletion goes through the same header and Bare rules as the other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DeleteWebCategory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DeleteWebCategory(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal DeleteWebCategoryRequest As DeleteWebCategoryRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> DeleteWebCategoryResponse
            ' Blocks until the service answers or the proxy's Timeout runs out. A fault from the
            ' service comes out of this call as an exception.
            Dim results() As Object = Me.Invoke("DeleteWebCategory", New Object() {DeleteWebCategoryRequest})
            ' The cast yields the DeleteWebCategoryResponse built from the reply. A caller on the
            ' UI thread that must stay responsive has to run this call on a worker thread itself.
            Return CType(results(0),DeleteWebCategoryResponse)
        End Function
        
    End Class
    
End Namespace
