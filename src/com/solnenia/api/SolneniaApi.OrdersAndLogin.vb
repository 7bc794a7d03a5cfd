' Client-side SOAP proxy for remote operations named for orders, login, authentication,
' permissions, shipping methods and customers, each offered as a blocking call and as an
' event-based asynchronous pair. A blocking method passes its one request object to the inherited
' Invoke. Invoke serializes that object as a literal body element, sends the
' ApiAuthenticationValue header with it, and returns the deserialized reply in the first slot of
' an object array. The asynchronous path creates a completion delegate the first time it is
' needed, stores it in a per-operation field, and starts InvokeAsync with it. When the reply
' arrives, the framework's completion arguments are turned into that operation's own Completed
' event. Every method here relies on the same instance settings and header member, so set these
' before starting any call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    Partial Public Class SolneniaApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The header attribute makes the framework read the member named ApiAuthenticationValue at
        ''' call time and send it as a SOAP header, so renaming that member without updating the
        ''' string affects every operation in this class. The document attribute fixes the
        ''' SOAPAction. With Bare style, the request object itself becomes the body element instead
        ''' of sitting inside a wrapper named after the method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateOrder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateOrder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateOrderRequest As CreateOrderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateOrderResponse
            ' Invoke finds this method's serialization metadata by the name passed here, so the
            ' string must match the method name exactly. It blocks until the reply arrives and
            ' throws a SoapException if the server returns a fault, in which case nothing is
            ' returned.
            Dim results() As Object = Me.Invoke("CreateOrder", New Object() {CreateOrderRequest})
            ' The single return value sits at index zero. CType throws InvalidCastException if
            ' that slot holds another type, and yields Nothing if the slot is Nothing.
            Return CType(results(0),CreateOrderResponse)
        End Function
        
        ''' <summary>
        ''' Overload with no state object; the completion still arrives through
        ''' CreateOrderCompleted, with UserState set to Nothing.
        ''' </summary>
        Public Overloads Sub CreateOrderAsync(ByVal CreateOrderRequest As CreateOrderRequest)
            Me.CreateOrderAsync(CreateOrderRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once without waiting for the server. userState travels unchanged to the
        ''' completion event, so callers that place several orders at the same time can tell the
        ''' replies apart by it.
        ''' </summary>
        Public Overloads Sub CreateOrderAsync(ByVal CreateOrderRequest As CreateOrderRequest, ByVal userState As Object)
            ' The callback delegate is built only on first use and kept in the field, so later
            ' calls reuse the same instance instead of creating a new one each time.
            If (Me.CreateOrderOperationCompleted Is Nothing) Then
                Me.CreateOrderOperationCompleted = AddressOf Me.OnCreateOrderOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context when the call starts, so
            ' when it is started from a UI thread, the callback and the event it raises run back
            ' on that thread.
            Me.InvokeAsync("CreateOrder", New Object() {CreateOrderRequest}, Me.CreateOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion arguments and republishes them as the typed
        ''' CreateOrderCompleted event.
        ''' </summary>
        Private Sub OnCreateOrderOperationCompleted(ByVal arg As Object)
            ' CreateOrderCompletedEvent is the implicit backing delegate of the
            ' CreateOrderCompleted event. When nothing has subscribed, the reply is discarded and
            ' no event arguments are built.
            If (Not (Me.CreateOrderCompletedEvent) Is Nothing) Then
                ' The cast matches the arguments type that InvokeAsync hands to the callback it
                ' was given.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries the exception when the call failed, and Cancelled is true after
                ' CancelAsync was called with the same userState. Handlers should check both
                ' before reading the reply.
                RaiseEvent CreateOrderCompleted(Me, New CreateOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CreateOrderImport has its own action string and types, but the request and reply move
        ''' just as in CreateOrder: one body element goes out and one comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateOrderImport", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateOrderImport(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateOrderImportRequest As CreateOrderImportRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateOrderImportResponse
            ' A fault from the service surfaces here as a SoapException, and the cast below never
            ' runs.
            Dim results() As Object = Me.Invoke("CreateOrderImport", New Object() {CreateOrderImportRequest})
            Return CType(results(0),CreateOrderImportResponse)
        End Function
        
        Public Overloads Sub CreateOrderImportAsync(ByVal CreateOrderImportRequest As CreateOrderImportRequest)
            Me.CreateOrderImportAsync(CreateOrderImportRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation keeps its own completion delegate field, so an import's completion is
        ''' never routed to the plain order event.
        ''' </summary>
        Public Overloads Sub CreateOrderImportAsync(ByVal CreateOrderImportRequest As CreateOrderImportRequest, ByVal userState As Object)
            If (Me.CreateOrderImportOperationCompleted Is Nothing) Then
                Me.CreateOrderImportOperationCompleted = AddressOf Me.OnCreateOrderImportOperationCompleted
            End If
            ' The object array follows the parameter list of CreateOrderImport, which is the order
            ' in which the request is serialized.
            Me.InvokeAsync("CreateOrderImport", New Object() {CreateOrderImportRequest}, Me.CreateOrderImportOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateOrderImportOperationCompleted(ByVal arg As Object)
            ' Testing the backing field first skips the cast and the allocation below when no
            ' handler is attached.
            If (Not (Me.CreateOrderImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is passed whole into the typed arguments together with the
                ' error, cancel flag and caller state.
                RaiseEvent CreateOrderImportCompleted(Me, New CreateOrderImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ProcessTransaction sends a TransactionalRequest and reads a TransactionalResponse. The
        ''' calling thread is blocked for the full round trip, which is bounded by the inherited
        ''' Timeout setting.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ProcessTransaction", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function ProcessTransaction(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal TransactionalRequest As TransactionalRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> TransactionalResponse
            Dim results() As Object = Me.Invoke("ProcessTransaction", New Object() {TransactionalRequest})
            ' A reply of an unexpected type shows up here as InvalidCastException, not as a
            ' SoapException, which helps when telling transport faults from contract mismatches.
            Return CType(results(0),TransactionalResponse)
        End Function
        
        Public Overloads Sub ProcessTransactionAsync(ByVal TransactionalRequest As TransactionalRequest)
            Me.ProcessTransactionAsync(TransactionalRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Calling this again before an earlier transaction finishes starts a second request. For
        ''' example, two calls with states 1 and 2 each raise ProcessTransactionCompleted once, with
        ''' UserState 1 or 2, in whichever order the replies finish.
        ''' </summary>
        Public Overloads Sub ProcessTransactionAsync(ByVal TransactionalRequest As TransactionalRequest, ByVal userState As Object)
            If (Me.ProcessTransactionOperationCompleted Is Nothing) Then
                Me.ProcessTransactionOperationCompleted = AddressOf Me.OnProcessTransactionOperationCompleted
            End If
            ' The delegate stored above is what InvokeAsync calls on completion, so the field must
            ' be set before this line runs.
            Me.InvokeAsync("ProcessTransaction", New Object() {TransactionalRequest}, Me.ProcessTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnProcessTransactionOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the finished transaction's reply, including any error, is
            ' silently dropped.
            If (Not (Me.ProcessTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when ProcessTransactionAsync started, not on a
                ' network thread, when that context was a UI one.
                RaiseEvent ProcessTransactionCompleted(Me, New ProcessTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Login goes over the same transport as the other calls and carries the same
        ''' ApiAuthenticationValue header. Nothing in these methods stores what the reply returns,
        ''' so the caller must keep any session data itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/LoginCustomer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function LoginCustomer(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal LoginCustomerRequest As LoginCustomerRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> LoginCustomerResponse
            Dim results() As Object = Me.Invoke("LoginCustomer", New Object() {LoginCustomerRequest})
            ' The LoginCustomerResponse is returned as deserialized; the caller has to check any
            ' outcome fields in it.
            Return CType(results(0),LoginCustomerResponse)
        End Function
        
        Public Overloads Sub LoginCustomerAsync(ByVal LoginCustomerRequest As LoginCustomerRequest)
            Me.LoginCustomerAsync(LoginCustomerRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state object lets a caller tell overlapping login attempts apart when their
        ''' completion events arrive.
        ''' </summary>
        Public Overloads Sub LoginCustomerAsync(ByVal LoginCustomerRequest As LoginCustomerRequest, ByVal userState As Object)
            ' The first asynchronous login fills the field; each later one finds it set and skips
            ' the assignment.
            If (Me.LoginCustomerOperationCompleted Is Nothing) Then
                Me.LoginCustomerOperationCompleted = AddressOf Me.OnLoginCustomerOperationCompleted
            End If
            Me.InvokeAsync("LoginCustomer", New Object() {LoginCustomerRequest}, Me.LoginCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginCustomerOperationCompleted(ByVal arg As Object)
            ' LoginCustomerCompletedEvent is Nothing until a handler is added with AddHandler or
            ' Handles, so a reply that arrives earlier than that is lost.
            If (Not (Me.LoginCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginCustomerCompleted(Me, New LoginCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetLoginSession uses the same header and bare literal body as the other operations. Only
        ''' the action string and the request and response types differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetLoginSession", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetLoginSession(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetLoginSessionRequest As GetLoginSessionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetLoginSessionResponse
            Dim results() As Object = Me.Invoke("GetLoginSession", New Object() {GetLoginSessionRequest})
            ' The result is the deserialized GetLoginSessionResponse, or an exception if the call
            ' or the cast failed.
            Return CType(results(0),GetLoginSessionResponse)
        End Function
        
        Public Overloads Sub GetLoginSessionAsync(ByVal GetLoginSessionRequest As GetLoginSessionRequest)
            Me.GetLoginSessionAsync(GetLoginSessionRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the session lookup on a background request; the result comes back only through
        ''' GetLoginSessionCompleted.
        ''' </summary>
        Public Overloads Sub GetLoginSessionAsync(ByVal GetLoginSessionRequest As GetLoginSessionRequest, ByVal userState As Object)
            If (Me.GetLoginSessionOperationCompleted Is Nothing) Then
                Me.GetLoginSessionOperationCompleted = AddressOf Me.OnGetLoginSessionOperationCompleted
            End If
            Me.InvokeAsync("GetLoginSession", New Object() {GetLoginSessionRequest}, Me.GetLoginSessionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLoginSessionOperationCompleted(ByVal arg As Object)
            ' The event fires only when at least one handler is attached at the moment the reply
            ' is processed.
            If (Not (Me.GetLoginSessionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLoginSessionCompleted(Me, New GetLoginSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AuthenticateCustomer is declared like the login call above, but it has its own action
        ''' string, so the server treats it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/AuthenticateCustomer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function AuthenticateCustomer(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal AuthenticateCustomerRequest As AuthenticateCustomerRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> AuthenticateCustomerResponse
            Dim results() As Object = Me.Invoke("AuthenticateCustomer", New Object() {AuthenticateCustomerRequest})
            ' The returned object is whatever the service serialized as
            ' AuthenticateCustomerResponse. No further checks happen in this method.
            Return CType(results(0),AuthenticateCustomerResponse)
        End Function
        
        Public Overloads Sub AuthenticateCustomerAsync(ByVal AuthenticateCustomerRequest As AuthenticateCustomerRequest)
            Me.AuthenticateCustomerAsync(AuthenticateCustomerRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is shared by every asynchronous AuthenticateCustomer call on
        ''' this instance; only userState separates them.
        ''' </summary>
        Public Overloads Sub AuthenticateCustomerAsync(ByVal AuthenticateCustomerRequest As AuthenticateCustomerRequest, ByVal userState As Object)
            If (Me.AuthenticateCustomerOperationCompleted Is Nothing) Then
                Me.AuthenticateCustomerOperationCompleted = AddressOf Me.OnAuthenticateCustomerOperationCompleted
            End If
            Me.InvokeAsync("AuthenticateCustomer", New Object() {AuthenticateCustomerRequest}, Me.AuthenticateCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnAuthenticateCustomerOperationCompleted(ByVal arg As Object)
            ' Skipping the raise when nobody listens also means errors from the call go
            ' unreported.
            If (Not (Me.AuthenticateCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AuthenticateCustomerCompleted(Me, New AuthenticateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AuthenticateUser uses its own request and response types but the same header member, so
        ''' the value in ApiAuthenticationValue at call time is what gets sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/AuthenticateUser", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function AuthenticateUser(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal AuthenticateUserRequest As AuthenticateUserRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> AuthenticateUserResponse
            Dim results() As Object = Me.Invoke("AuthenticateUser", New Object() {AuthenticateUserRequest})
            ' The cast converts the single reply element to AuthenticateUserResponse.
            Return CType(results(0),AuthenticateUserResponse)
        End Function
        
        Public Overloads Sub AuthenticateUserAsync(ByVal AuthenticateUserRequest As AuthenticateUserRequest)
            Me.AuthenticateUserAsync(AuthenticateUserRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before the server answers; read the result in AuthenticateUserCompleted, not
        ''' after this call.
        ''' </summary>
        Public Overloads Sub AuthenticateUserAsync(ByVal AuthenticateUserRequest As AuthenticateUserRequest, ByVal userState As Object)
            If (Me.AuthenticateUserOperationCompleted Is Nothing) Then
                Me.AuthenticateUserOperationCompleted = AddressOf Me.OnAuthenticateUserOperationCompleted
            End If
            Me.InvokeAsync("AuthenticateUser", New Object() {AuthenticateUserRequest}, Me.AuthenticateUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnAuthenticateUserOperationCompleted(ByVal arg As Object)
            ' This checks the event's implicit backing field, so it reflects handlers attached at
            ' the moment the reply is processed.
            If (Not (Me.AuthenticateUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AuthenticateUserCompleted(Me, New AuthenticateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetUserPermissions sends a GetUserPermissionsRequest as the bare body and expects a
        ''' GetUserPermissionsResponse back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetUserPermissions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetUserPermissions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetUserPermissionsRequest As GetUserPermissionsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetUserPermissionsResponse
            Dim results() As Object = Me.Invoke("GetUserPermissions", New Object() {GetUserPermissionsRequest})
            ' Index zero is the only slot Invoke fills for this method, because it has a single
            ' return value and no ByRef parameters.
            Return CType(results(0),GetUserPermissionsResponse)
        End Function
        
        Public Overloads Sub GetUserPermissionsAsync(ByVal GetUserPermissionsRequest As GetUserPermissionsRequest)
            Me.GetUserPermissionsAsync(GetUserPermissionsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state lets callers that request permissions for several users at once match
        ''' each reply to its request.
        ''' </summary>
        Public Overloads Sub GetUserPermissionsAsync(ByVal GetUserPermissionsRequest As GetUserPermissionsRequest, ByVal userState As Object)
            If (Me.GetUserPermissionsOperationCompleted Is Nothing) Then
                Me.GetUserPermissionsOperationCompleted = AddressOf Me.OnGetUserPermissionsOperationCompleted
            End If
            Me.InvokeAsync("GetUserPermissions", New Object() {GetUserPermissionsRequest}, Me.GetUserPermissionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserPermissionsOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the permission reply is discarded after the call
            ' completes.
            If (Not (Me.GetUserPermissionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUserPermissionsCompleted(Me, New GetUserPermissionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ChangeOrderStatus changes remote state, and the blocking form returns only after the
        ''' reply arrives. An exception here does not show whether the server applied the change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ChangeOrderStatus", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function ChangeOrderStatus(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ChangeOrderStatusRequest As ChangeOrderStatusRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ChangeOrderStatusResponse
            Dim results() As Object = Me.Invoke("ChangeOrderStatus", New Object() {ChangeOrderStatusRequest})
            ' The ChangeOrderStatusResponse is returned unchanged for the caller to inspect.
            Return CType(results(0),ChangeOrderStatusResponse)
        End Function
        
        Public Overloads Sub ChangeOrderStatusAsync(ByVal ChangeOrderStatusRequest As ChangeOrderStatusRequest)
            Me.ChangeOrderStatusAsync(ChangeOrderStatusRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Firing this twice for the same order sends two independent requests; this code does not
        ''' merge or order them.
        ''' </summary>
        Public Overloads Sub ChangeOrderStatusAsync(ByVal ChangeOrderStatusRequest As ChangeOrderStatusRequest, ByVal userState As Object)
            If (Me.ChangeOrderStatusOperationCompleted Is Nothing) Then
                Me.ChangeOrderStatusOperationCompleted = AddressOf Me.OnChangeOrderStatusOperationCompleted
            End If
            ' The request goes out with the ApiAuthenticationValue header, just like the blocking
            ' call.
            Me.InvokeAsync("ChangeOrderStatus", New Object() {ChangeOrderStatusRequest}, Me.ChangeOrderStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangeOrderStatusOperationCompleted(ByVal arg As Object)
            ' The status change still happens on the server even when no handler is attached to
            ' observe its outcome.
            If (Not (Me.ChangeOrderStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChangeOrderStatusCompleted(Me, New ChangeOrderStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ChangeAutoOrderStatus has its own action and types, separate from ChangeOrderStatus, so
        ''' the two cannot be swapped on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ChangeAutoOrderStatus", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function ChangeAutoOrderStatus(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ChangeAutoOrderStatusRequest As ChangeAutoOrderStatusRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ChangeAutoOrderStatusResponse
            Dim results() As Object = Me.Invoke("ChangeAutoOrderStatus", New Object() {ChangeAutoOrderStatusRequest})
            ' A mismatched reply type surfaces as InvalidCastException at this cast.
            Return CType(results(0),ChangeAutoOrderStatusResponse)
        End Function
        
        Public Overloads Sub ChangeAutoOrderStatusAsync(ByVal ChangeAutoOrderStatusRequest As ChangeAutoOrderStatusRequest)
            Me.ChangeAutoOrderStatusAsync(ChangeAutoOrderStatusRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is passed through unchanged; this method never inspects it.
        ''' </summary>
        Public Overloads Sub ChangeAutoOrderStatusAsync(ByVal ChangeAutoOrderStatusRequest As ChangeAutoOrderStatusRequest, ByVal userState As Object)
            If (Me.ChangeAutoOrderStatusOperationCompleted Is Nothing) Then
                Me.ChangeAutoOrderStatusOperationCompleted = AddressOf Me.OnChangeAutoOrderStatusOperationCompleted
            End If
            Me.InvokeAsync("ChangeAutoOrderStatus", New Object() {ChangeAutoOrderStatusRequest}, Me.ChangeAutoOrderStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangeAutoOrderStatusOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached; otherwise the result and any
            ' Error are dropped.
            If (Not (Me.ChangeAutoOrderStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChangeAutoOrderStatusCompleted(Me, New ChangeAutoOrderStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetShipMethods uses the same header and bare literal body; its request and response
        ''' types define the contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetShipMethods", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetShipMethods(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetShipMethodsRequest As GetShipMethodsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetShipMethodsResponse
            Dim results() As Object = Me.Invoke("GetShipMethods", New Object() {GetShipMethodsRequest})
            ' The GetShipMethodsResponse is returned as deserialized, with no caching, so each
            ' call makes a fresh network round trip.
            Return CType(results(0),GetShipMethodsResponse)
        End Function
        
        Public Overloads Sub GetShipMethodsAsync(ByVal GetShipMethodsRequest As GetShipMethodsRequest)
            Me.GetShipMethodsAsync(GetShipMethodsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each asynchronous lookup is a separate request; nothing here reuses an earlier lookup's
        ''' reply.
        ''' </summary>
        Public Overloads Sub GetShipMethodsAsync(ByVal GetShipMethodsRequest As GetShipMethodsRequest, ByVal userState As Object)
            If (Me.GetShipMethodsOperationCompleted Is Nothing) Then
                Me.GetShipMethodsOperationCompleted = AddressOf Me.OnGetShipMethodsOperationCompleted
            End If
            Me.InvokeAsync("GetShipMethods", New Object() {GetShipMethodsRequest}, Me.GetShipMethodsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShipMethodsOperationCompleted(ByVal arg As Object)
            ' The check avoids building GetShipMethodsCompletedEventArgs when no one consumes it.
            If (Not (Me.GetShipMethodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetShipMethodsCompleted(Me, New GetShipMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetOrders blocks for the whole response, so large replies hold the calling thread until
        ''' deserialization finishes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetOrders", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetOrders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetOrdersRequest As GetOrdersRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetOrdersResponse
            Dim results() As Object = Me.Invoke("GetOrders", New Object() {GetOrdersRequest})
            ' The reply arrives as one GetOrdersResponse object; any paging depends on the request
            ' and response contents.
            Return CType(results(0),GetOrdersResponse)
        End Function
        
        Public Overloads Sub GetOrdersAsync(ByVal GetOrdersRequest As GetOrdersRequest)
            Me.GetOrdersAsync(GetOrdersRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Use a distinct userState for each overlapping GetOrders call so the handler can tell
        ''' which query a reply belongs to.
        ''' </summary>
        Public Overloads Sub GetOrdersAsync(ByVal GetOrdersRequest As GetOrdersRequest, ByVal userState As Object)
            If (Me.GetOrdersOperationCompleted Is Nothing) Then
                Me.GetOrdersOperationCompleted = AddressOf Me.OnGetOrdersOperationCompleted
            End If
            Me.InvokeAsync("GetOrders", New Object() {GetOrdersRequest}, Me.GetOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrdersOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to GetOrdersCompleted, the fetched orders are discarded.
            If (Not (Me.GetOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrdersCompleted(Me, New GetOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetOrderTotals has its own action string and the same header, and its request is the
        ''' bare body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetOrderTotals", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetOrderTotals(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetOrderTotalsRequest As GetOrderTotalsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetOrderTotalsResponse
            Dim results() As Object = Me.Invoke("GetOrderTotals", New Object() {GetOrderTotalsRequest})
            ' Returns the deserialized GetOrderTotalsResponse, or throws if the reply is a fault
            ' or has another type.
            Return CType(results(0),GetOrderTotalsResponse)
        End Function
        
        Public Overloads Sub GetOrderTotalsAsync(ByVal GetOrderTotalsRequest As GetOrderTotalsRequest)
            Me.GetOrderTotalsAsync(GetOrderTotalsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The first call creates the callback field, and later calls reuse it.
        ''' </summary>
        Public Overloads Sub GetOrderTotalsAsync(ByVal GetOrderTotalsRequest As GetOrderTotalsRequest, ByVal userState As Object)
            If (Me.GetOrderTotalsOperationCompleted Is Nothing) Then
                Me.GetOrderTotalsOperationCompleted = AddressOf Me.OnGetOrderTotalsOperationCompleted
            End If
            Me.InvokeAsync("GetOrderTotals", New Object() {GetOrderTotalsRequest}, Me.GetOrderTotalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrderTotalsOperationCompleted(ByVal arg As Object)
            ' No event arguments are built unless GetOrderTotalsCompleted has at least one
            ' handler.
            If (Not (Me.GetOrderTotalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrderTotalsCompleted(Me, New GetOrderTotalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetAutoOrders sends a GetAutoOrdersRequest and returns a GetAutoOrdersResponse through
        ''' the same blocking Invoke path.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetAutoOrders", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetAutoOrders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetAutoOrdersRequest As GetAutoOrdersRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetAutoOrdersResponse
            Dim results() As Object = Me.Invoke("GetAutoOrders", New Object() {GetAutoOrdersRequest})
            ' Only the first slot of the results array is used; it holds the whole reply object.
            Return CType(results(0),GetAutoOrdersResponse)
        End Function
        
        Public Overloads Sub GetAutoOrdersAsync(ByVal GetAutoOrdersRequest As GetAutoOrdersRequest)
            Me.GetAutoOrdersAsync(GetAutoOrdersRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' State passed here returns as UserState on GetAutoOrdersCompleted, which lets concurrent
        ''' queries be told apart.
        ''' </summary>
        Public Overloads Sub GetAutoOrdersAsync(ByVal GetAutoOrdersRequest As GetAutoOrdersRequest, ByVal userState As Object)
            If (Me.GetAutoOrdersOperationCompleted Is Nothing) Then
                Me.GetAutoOrdersOperationCompleted = AddressOf Me.OnGetAutoOrdersOperationCompleted
            End If
            Me.InvokeAsync("GetAutoOrders", New Object() {GetAutoOrdersRequest}, Me.GetAutoOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAutoOrdersOperationCompleted(ByVal arg As Object)
            ' The backing field is Nothing until a handler is attached, and in that case the reply
            ' is ignored.
            If (Not (Me.GetAutoOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAutoOrdersCompleted(Me, New GetAutoOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UpdateCustomer changes remote data with the same header and body rules as the other
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateCustomer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateCustomer(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal UpdateCustomerRequest As UpdateCustomerRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> UpdateCustomerResponse
            Dim results() As Object = Me.Invoke("UpdateCustomer", New Object() {UpdateCustomerRequest})
            ' The cast returns the UpdateCustomerResponse. A fault is raised by Invoke before this
            ' line is reached.
            Return CType(results(0),UpdateCustomerResponse)
        End Function
        
        Public Overloads Sub UpdateCustomerAsync(ByVal UpdateCustomerRequest As UpdateCustomerRequest)
            Me.UpdateCustomerAsync(UpdateCustomerRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field follows the same lazy pattern as the other operations. userState is
        ''' passed through to the completion for the caller's own use.
        ''' </summary>
        Public Overloads Sub UpdateCustomerAsync(ByVal UpdateCustomerRequest As UpdateCustomerRequest, ByVal userState As Object)
            If (Me.UpdateCustomerOperationCompleted Is Nothing) Then
                Me.UpdateCustomerOperationCompleted = AddressOf Me.OnUpdateCustomerOperationCompleted
            End If
            ' Starts the update without waiting. The outcome, including any Error, is reported
            ' only through the completion callback stored above.
            Me.InvokeAsync("UpdateCustomer", New Object() {UpdateCustomerRequest}, Me.UpdateCustomerOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
