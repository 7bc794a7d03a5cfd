' Calls remote SOAP operations for card charges, authorizations, refunds, an expected bank wire
' and a report, through a SoapHttpClientProtocol subclass. Each operation has a blocking function
' and two event-based asynchronous overloads. A blocking call passes its single request object to
' Invoke, which sends the request and returns the deserialized reply, and the function casts that
' reply to the operation's response type. An asynchronous call creates that operation's completion
' callback on first use, then passes it to InvokeAsync together with the request and the caller's
' state. The callback later wraps the library's InvokeCompletedEventArgs in a typed completed
' event. The shared state is the cached callback fields and the event backing fields.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
	
    Partial Public Class SolneniaApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub GetReportAsync(ByVal GetReportRequest As GetReportRequest, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous GetReport call and
            ' then reused, so every later call passes the same delegate instance to InvokeAsync.
            If (Me.GetReportOperationCompleted Is Nothing) Then
                ' The delegate points at the private handler below, which runs when the library
                ' reports that the exchange has finished, whether it succeeded, failed or was
                ' cancelled.
                Me.GetReportOperationCompleted = AddressOf Me.OnGetReportOperationCompleted
            End If
            ' The string must name a method on this class, because the protocol base class finds
            ' the SOAP metadata for the call by that name, so renaming either side alone breaks
            ' the call. userState comes back unchanged in the completed event and lets a caller
            ' tell overlapping requests apart.
            Me.InvokeAsync("GetReport", New Object() {GetReportRequest}, Me.GetReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is typed as Object because SendOrPostCallback has that signature, and the library
        ''' passes an InvokeCompletedEventArgs here.
        ''' </summary>
        Private Sub OnGetReportOperationCompleted(ByVal arg As Object)
            ' GetReportCompletedEvent is the hidden backing field Visual Basic generates for the
            ' GetReportCompleted event. When no handler is attached, the result, including any
            ' error, is dropped without notice.
            If (Not (Me.GetReportCompletedEvent) Is Nothing) Then
                ' The cast fails with an InvalidCastException only if something other than the
                ' library's completion path calls this handler with a different argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four pieces, the results array, the error, the cancelled flag and the
                ' original userState, are forwarded unchanged, so the typed event args alone
                ' decide how a handler reads the response.
                RaiseEvent GetReportCompleted(Me, New GetReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateExpectedBankWire", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function CreateExpectedBankWire(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateExpectedBankWireRequest As CreateExpectedBankWireRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateExpectedBankWireResponse
            ' Invoke blocks until the reply arrives. With the Bare parameter style, the request
            ' object itself becomes the SOAP body element. The header is taken from the
            ' ApiAuthenticationValue member when the request is sent, so it must be set before
            ' this call. A SOAP fault comes back as an exception, not as a value in results.
            Dim results() As Object = Me.Invoke("CreateExpectedBankWire", New Object() {CreateExpectedBankWireRequest})
            ' Under the Bare style the reply body holds exactly one element, so the whole response
            ' sits at index 0. A reply of another type would make CType throw.
            Return CType(results(0),CreateExpectedBankWireResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateExpectedBankWireAsync(ByVal CreateExpectedBankWireRequest As CreateExpectedBankWireRequest)
            ' Shorthand for the two-argument overload with Nothing as state, so the completed
            ' event for this call reports UserState as Nothing.
            Me.CreateExpectedBankWireAsync(CreateExpectedBankWireRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateExpectedBankWireAsync(ByVal CreateExpectedBankWireRequest As CreateExpectedBankWireRequest, ByVal userState As Object)
            ' Same lazy creation as for the report callback. Each operation keeps its own field,
            ' so completions are never routed to another operation's handler.
            If (Me.CreateExpectedBankWireOperationCompleted Is Nothing) Then
                ' The delegate binds to this instance, so completions are raised on the same proxy
                ' object that started the call.
                Me.CreateExpectedBankWireOperationCompleted = AddressOf Me.OnCreateExpectedBankWireOperationCompleted
            End If
            ' The request array has one element because the operation takes one bare parameter.
            ' InvokeAsync returns at once, and the result arrives only through the callback.
            Me.InvokeAsync("CreateExpectedBankWire", New Object() {CreateExpectedBankWireRequest}, Me.CreateExpectedBankWireOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished CreateExpectedBankWire asynchronous call, through the
        ''' delegate cached above.
        ''' </summary>
        Private Sub OnCreateExpectedBankWireOperationCompleted(ByVal arg As Object)
            ' A handler attached after the call starts but before it completes still receives the
            ' event, because the backing field is read here and not when the call begins.
            If (Not (Me.CreateExpectedBankWireCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Example: CreateExpectedBankWireAsync(req, "A") leads to InvokeAsync(..., "A"),
                ' and later this line raises the event with e.UserState equal to "A".
                RaiseEvent CreateExpectedBankWireCompleted(Me, New CreateExpectedBankWireCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreatePaymentCreditCard", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function CreatePaymentCreditCard(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreatePaymentCreditCardRequest As CreatePaymentCreditCardRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreatePaymentCreditCardResponse
            ' CreatePaymentCreditCard has its own response type, unlike the charge operations
            ' further down, which share one.
            Dim results() As Object = Me.Invoke("CreatePaymentCreditCard", New Object() {CreatePaymentCreditCardRequest})
            ' Results are read only at index 0. Any further elements the library might return are
            ' ignored.
            Return CType(results(0),CreatePaymentCreditCardResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreatePaymentCreditCardAsync(ByVal CreatePaymentCreditCardRequest As CreatePaymentCreditCardRequest)
            ' The single-argument form cannot be used to correlate several concurrent payment
            ' creations, because every one of them reports the same Nothing state.
            Me.CreatePaymentCreditCardAsync(CreatePaymentCreditCardRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreatePaymentCreditCardAsync(ByVal CreatePaymentCreditCardRequest As CreatePaymentCreditCardRequest, ByVal userState As Object)
            ' The callback field is checked on every call, but it is assigned only once, on the
            ' first asynchronous call.
            If (Me.CreatePaymentCreditCardOperationCompleted Is Nothing) Then
                Me.CreatePaymentCreditCardOperationCompleted = AddressOf Me.OnCreatePaymentCreditCardOperationCompleted
            End If
            ' The request object is passed by reference into the array, so changing it while the
            ' call is still in progress may affect what is sent.
            Me.InvokeAsync("CreatePaymentCreditCard", New Object() {CreatePaymentCreditCardRequest}, Me.CreatePaymentCreditCardOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreatePaymentCreditCardOperationCompleted(ByVal arg As Object)
            ' If nobody is subscribed, the completion is silently dropped, including any server
            ' error or cancellation.
            If (Not (Me.CreatePaymentCreditCardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are delivered through invokeArgs.Error and are not thrown here, so a
                ' failed call still raises the event normally.
                RaiseEvent CreatePaymentCreditCardCompleted(Me, New CreatePaymentCreditCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ChargeCreditCard", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function ChargeCreditCard(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ChargeCreditCardRequest As ChargeCreditCardRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ChargeCreditCardResponse
            ' The SOAP action sent for this call comes from the SoapDocumentMethod attribute, not
            ' from the method name string. The string only finds the method metadata on this
            ' class.
            Dim results() As Object = Me.Invoke("ChargeCreditCard", New Object() {ChargeCreditCardRequest})
            ' ChargeCreditCardResponse is also the return type of the OnFile, Token, TokenOnFile
            ' and PriorAuthorization variants, so callers can handle all five results the same
            ' way.
            Return CType(results(0),ChargeCreditCardResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChargeCreditCardAsync(ByVal ChargeCreditCardRequest As ChargeCreditCardRequest)
            ' Delegates to the stateful overload, so both entry points share one callback and one
            ' event.
            Me.ChargeCreditCardAsync(ChargeCreditCardRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChargeCreditCardAsync(ByVal ChargeCreditCardRequest As ChargeCreditCardRequest, ByVal userState As Object)
            ' The lazy check avoids allocating a new delegate on every charge request.
            If (Me.ChargeCreditCardOperationCompleted Is Nothing) Then
                Me.ChargeCreditCardOperationCompleted = AddressOf Me.OnChargeCreditCardOperationCompleted
            End If
            ' Overlapping charge calls are told apart only by the userState each caller supplies
            ' here.
            Me.InvokeAsync("ChargeCreditCard", New Object() {ChargeCreditCardRequest}, Me.ChargeCreditCardOperationCompleted, userState)
        End Sub
        
        Private Sub OnChargeCreditCardOperationCompleted(ByVal arg As Object)
            ' Reads the ChargeCreditCardCompleted backing field. An unsubscribed proxy ignores the
            ' outcome of the charge.
            If (Not (Me.ChargeCreditCardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with this proxy as sender. Any Result accessor on the args
                ' depends on the Results array passed here.
                RaiseEvent ChargeCreditCardCompleted(Me, New ChargeCreditCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ChargeCreditCardOnFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function ChargeCreditCardOnFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ChargeCreditCardOnFileRequest As ChargeCreditCardOnFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ChargeCreditCardResponse
            ' This operation sends a ChargeCreditCardOnFileRequest but reads back the same
            ' response type as ChargeCreditCard.
            Dim results() As Object = Me.Invoke("ChargeCreditCardOnFile", New Object() {ChargeCreditCardOnFileRequest})
            ' The cast target matches ChargeCreditCard, so a change to that response type affects
            ' both operations.
            Return CType(results(0),ChargeCreditCardResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChargeCreditCardOnFileAsync(ByVal ChargeCreditCardOnFileRequest As ChargeCreditCardOnFileRequest)
            ' Passes Nothing as state, so on completion this call cannot be told apart from other
            ' parameterless-state calls.
            Me.ChargeCreditCardOnFileAsync(ChargeCreditCardOnFileRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChargeCreditCardOnFileAsync(ByVal ChargeCreditCardOnFileRequest As ChargeCreditCardOnFileRequest, ByVal userState As Object)
            ' ChargeCreditCardOnFile has its own callback field, although it returns the same
            ' response type as ChargeCreditCard.
            If (Me.ChargeCreditCardOnFileOperationCompleted Is Nothing) Then
                Me.ChargeCreditCardOnFileOperationCompleted = AddressOf Me.OnChargeCreditCardOnFileOperationCompleted
            End If
            ' The operation name string must match the blocking function's name above, because the
            ' library looks up the call's metadata by that name.
            Me.InvokeAsync("ChargeCreditCardOnFile", New Object() {ChargeCreditCardOnFileRequest}, Me.ChargeCreditCardOnFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnChargeCreditCardOnFileOperationCompleted(ByVal arg As Object)
            ' The event args type is specific to this operation, even though the response payload
            ' type is shared.
            If (Not (Me.ChargeCreditCardOnFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, error, cancelled flag and state are copied through with no
                ' interpretation.
                RaiseEvent ChargeCreditCardOnFileCompleted(Me, New ChargeCreditCardOnFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ChargeCreditCardToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function ChargeCreditCardToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ChargeCreditCardTokenRequest As ChargeCreditCardTokenRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ChargeCreditCardResponse
            ' The token variant sends the same header and literal encoding as the other charges.
            ' Only the request type and the SOAP action differ.
            Dim results() As Object = Me.Invoke("ChargeCreditCardToken", New Object() {ChargeCreditCardTokenRequest})
            ' The response is again a ChargeCreditCardResponse, so code that reads charge results
            ' also works for token charges.
            Return CType(results(0),ChargeCreditCardResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChargeCreditCardTokenAsync(ByVal ChargeCreditCardTokenRequest As ChargeCreditCardTokenRequest)
            ' Same forwarding pattern: the state is Nothing and the callback and event are shared
            ' with the overload below.
            Me.ChargeCreditCardTokenAsync(ChargeCreditCardTokenRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChargeCreditCardTokenAsync(ByVal ChargeCreditCardTokenRequest As ChargeCreditCardTokenRequest, ByVal userState As Object)
            ' Created once per proxy instance. Two proxy instances each build their own callback.
            If (Me.ChargeCreditCardTokenOperationCompleted Is Nothing) Then
                Me.ChargeCreditCardTokenOperationCompleted = AddressOf Me.OnChargeCreditCardTokenOperationCompleted
            End If
            ' Starts the token charge without blocking. Completion is reported only through
            ' ChargeCreditCardTokenCompleted.
            Me.InvokeAsync("ChargeCreditCardToken", New Object() {ChargeCreditCardTokenRequest}, Me.ChargeCreditCardTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnChargeCreditCardTokenOperationCompleted(ByVal arg As Object)
            ' The event is checked when the call completes, not when it starts, so handlers can be
            ' attached or removed in between.
            If (Not (Me.ChargeCreditCardTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in the token-specific args type before raising the
                ' event.
                RaiseEvent ChargeCreditCardTokenCompleted(Me, New ChargeCreditCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ChargeGroupOrderCreditCardToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function ChargeGroupOrderCreditCardToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ChargeGroupOrderCreditCardTokenRequest As ChargeGroupOrderCreditCardTokenRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ChargeGroupOrderCreditCardTokenResponse
            ' The group-order token charge has its own request and response types and does not use
            ' the shared charge response.
            Dim results() As Object = Me.Invoke("ChargeGroupOrderCreditCardToken", New Object() {ChargeGroupOrderCreditCardTokenRequest})
            ' A reply element of any type other than ChargeGroupOrderCreditCardTokenResponse makes
            ' this cast throw InvalidCastException.
            Return CType(results(0),ChargeGroupOrderCreditCardTokenResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChargeGroupOrderCreditCardTokenAsync(ByVal ChargeGroupOrderCreditCardTokenRequest As ChargeGroupOrderCreditCardTokenRequest)
            ' Convenience overload whose completion event carries Nothing as UserState.
            Me.ChargeGroupOrderCreditCardTokenAsync(ChargeGroupOrderCreditCardTokenRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChargeGroupOrderCreditCardTokenAsync(ByVal ChargeGroupOrderCreditCardTokenRequest As ChargeGroupOrderCreditCardTokenRequest, ByVal userState As Object)
            ' The callback is reused for every group-order token call made through this proxy.
            If (Me.ChargeGroupOrderCreditCardTokenOperationCompleted Is Nothing) Then
                Me.ChargeGroupOrderCreditCardTokenOperationCompleted = AddressOf Me.OnChargeGroupOrderCreditCardTokenOperationCompleted
            End If
            ' The request is sent as the bare body element with the ApiAuthenticationValue header,
            ' just as in the blocking form.
            Me.InvokeAsync("ChargeGroupOrderCreditCardToken", New Object() {ChargeGroupOrderCreditCardTokenRequest}, Me.ChargeGroupOrderCreditCardTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnChargeGroupOrderCreditCardTokenOperationCompleted(ByVal arg As Object)
            ' No subscriber means the group-order result is discarded after the call finishes.
            If (Not (Me.ChargeGroupOrderCreditCardTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the library's results straight into
                ' ChargeGroupOrderCreditCardTokenCompletedEventArgs.
                RaiseEvent ChargeGroupOrderCreditCardTokenCompleted(Me, New ChargeGroupOrderCreditCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ChargeCreditCardTokenOnFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function ChargeCreditCardTokenOnFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ChargeCreditCardTokenOnFileRequest As ChargeCreditCardTokenOnFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ChargeCreditCardResponse
            ' Combines the token and on-file request shapes, yet the reply is still read as the
            ' shared charge response.
            Dim results() As Object = Me.Invoke("ChargeCreditCardTokenOnFile", New Object() {ChargeCreditCardTokenOnFileRequest})
            ' Index 0 holds the single bare response element.
            Return CType(results(0),ChargeCreditCardResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChargeCreditCardTokenOnFileAsync(ByVal ChargeCreditCardTokenOnFileRequest As ChargeCreditCardTokenOnFileRequest)
            ' State defaults to Nothing, as in every single-argument overload in this class.
            Me.ChargeCreditCardTokenOnFileAsync(ChargeCreditCardTokenOnFileRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChargeCreditCardTokenOnFileAsync(ByVal ChargeCreditCardTokenOnFileRequest As ChargeCreditCardTokenOnFileRequest, ByVal userState As Object)
            ' Its own callback field keeps completions of this operation separate from those of
            ' ChargeCreditCardToken and ChargeCreditCardOnFile.
            If (Me.ChargeCreditCardTokenOnFileOperationCompleted Is Nothing) Then
                Me.ChargeCreditCardTokenOnFileOperationCompleted = AddressOf Me.OnChargeCreditCardTokenOnFileOperationCompleted
            End If
            ' The name string ties this asynchronous call to the metadata of the blocking
            ' ChargeCreditCardTokenOnFile method.
            Me.InvokeAsync("ChargeCreditCardTokenOnFile", New Object() {ChargeCreditCardTokenOnFileRequest}, Me.ChargeCreditCardTokenOnFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnChargeCreditCardTokenOnFileOperationCompleted(ByVal arg As Object)
            ' Raised only if at least one handler is attached when the call completes.
            If (Not (Me.ChargeCreditCardTokenOnFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's original userState is returned as the last constructor argument.
                RaiseEvent ChargeCreditCardTokenOnFileCompleted(Me, New ChargeCreditCardTokenOnFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/AuthorizeOnlyCreditCardToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function AuthorizeOnlyCreditCardToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal AuthorizeOnlyCreditCardTokenRequest As AuthorizeOnlyCreditCardTokenRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> AuthorizeOnlyCreditCardResponse
            ' The authorize-only operations return AuthorizeOnlyCreditCardResponse, which is
            ' separate from the charge response type.
            Dim results() As Object = Me.Invoke("AuthorizeOnlyCreditCardToken", New Object() {AuthorizeOnlyCreditCardTokenRequest})
            ' This cast is shared with AuthorizeOnlyCreditCardTokenOnFile, which returns the same
            ' type.
            Return CType(results(0),AuthorizeOnlyCreditCardResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AuthorizeOnlyCreditCardTokenAsync(ByVal AuthorizeOnlyCreditCardTokenRequest As AuthorizeOnlyCreditCardTokenRequest)
            ' Calls the stateful overload with Nothing, so the completion cannot be matched to a
            ' particular caller.
            Me.AuthorizeOnlyCreditCardTokenAsync(AuthorizeOnlyCreditCardTokenRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AuthorizeOnlyCreditCardTokenAsync(ByVal AuthorizeOnlyCreditCardTokenRequest As AuthorizeOnlyCreditCardTokenRequest, ByVal userState As Object)
            ' The callback is built on the first asynchronous authorize-only token call.
            If (Me.AuthorizeOnlyCreditCardTokenOperationCompleted Is Nothing) Then
                Me.AuthorizeOnlyCreditCardTokenOperationCompleted = AddressOf Me.OnAuthorizeOnlyCreditCardTokenOperationCompleted
            End If
            ' Returns immediately. The authorization outcome arrives later through the completed
            ' event.
            Me.InvokeAsync("AuthorizeOnlyCreditCardToken", New Object() {AuthorizeOnlyCreditCardTokenRequest}, Me.AuthorizeOnlyCreditCardTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnAuthorizeOnlyCreditCardTokenOperationCompleted(ByVal arg As Object)
            ' When the event has no subscribers, the authorization result and any error are
            ' dropped.
            If (Not (Me.AuthorizeOnlyCreditCardTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args type is specific to this operation, so handlers for the token and
                ' token-on-file authorizations stay separate.
                RaiseEvent AuthorizeOnlyCreditCardTokenCompleted(Me, New AuthorizeOnlyCreditCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/AuthorizeOnlyCreditCardTokenOnFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function AuthorizeOnlyCreditCardTokenOnFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal AuthorizeOnlyCreditCardTokenOnFileRequest As AuthorizeOnlyCreditCardTokenOnFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> AuthorizeOnlyCreditCardResponse
            ' Same header, encoding and response type as AuthorizeOnlyCreditCardToken. Only the
            ' request type and the SOAP action differ.
            Dim results() As Object = Me.Invoke("AuthorizeOnlyCreditCardTokenOnFile", New Object() {AuthorizeOnlyCreditCardTokenOnFileRequest})
            ' Shares the AuthorizeOnlyCreditCardResponse cast with the token authorize call above.
            Return CType(results(0),AuthorizeOnlyCreditCardResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AuthorizeOnlyCreditCardTokenOnFileAsync(ByVal AuthorizeOnlyCreditCardTokenOnFileRequest As AuthorizeOnlyCreditCardTokenOnFileRequest)
            ' Routes through the two-argument overload with no caller state.
            Me.AuthorizeOnlyCreditCardTokenOnFileAsync(AuthorizeOnlyCreditCardTokenOnFileRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AuthorizeOnlyCreditCardTokenOnFileAsync(ByVal AuthorizeOnlyCreditCardTokenOnFileRequest As AuthorizeOnlyCreditCardTokenOnFileRequest, ByVal userState As Object)
            ' Checked and, if needed, filled on every call, so the first asynchronous call decides
            ' which delegate instance is reused.
            If (Me.AuthorizeOnlyCreditCardTokenOnFileOperationCompleted Is Nothing) Then
                Me.AuthorizeOnlyCreditCardTokenOnFileOperationCompleted = AddressOf Me.OnAuthorizeOnlyCreditCardTokenOnFileOperationCompleted
            End If
            ' The request travels as a one-element array because the operation has one bare
            ' parameter.
            Me.InvokeAsync("AuthorizeOnlyCreditCardTokenOnFile", New Object() {AuthorizeOnlyCreditCardTokenOnFileRequest}, Me.AuthorizeOnlyCreditCardTokenOnFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnAuthorizeOnlyCreditCardTokenOnFileOperationCompleted(ByVal arg As Object)
            ' Uses the compiler-generated backing field of
            ' AuthorizeOnlyCreditCardTokenOnFileCompleted.
            If (Not (Me.AuthorizeOnlyCreditCardTokenOnFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the result, error, cancellation and state without change.
                RaiseEvent AuthorizeOnlyCreditCardTokenOnFileCompleted(Me, New AuthorizeOnlyCreditCardTokenOnFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ChargePriorAuthorization", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function ChargePriorAuthorization(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ChargePriorAuthorizationRequest As ChargePriorAuthorizationRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ChargeCreditCardResponse
            ' Sends a ChargePriorAuthorizationRequest and reads the reply as the shared charge
            ' response, the same type returned by the direct charge calls.
            Dim results() As Object = Me.Invoke("ChargePriorAuthorization", New Object() {ChargePriorAuthorizationRequest})
            ' Because the response type is shared, any field added to ChargeCreditCardResponse
            ' also appears in replies to this operation.
            Return CType(results(0),ChargeCreditCardResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChargePriorAuthorizationAsync(ByVal ChargePriorAuthorizationRequest As ChargePriorAuthorizationRequest)
            ' State is Nothing, so handlers cannot correlate this call through UserState.
            Me.ChargePriorAuthorizationAsync(ChargePriorAuthorizationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChargePriorAuthorizationAsync(ByVal ChargePriorAuthorizationRequest As ChargePriorAuthorizationRequest, ByVal userState As Object)
            ' The callback is created once and kept for later prior-authorization charges.
            If (Me.ChargePriorAuthorizationOperationCompleted Is Nothing) Then
                Me.ChargePriorAuthorizationOperationCompleted = AddressOf Me.OnChargePriorAuthorizationOperationCompleted
            End If
            ' Runs asynchronously, and the callback receives the library's
            ' InvokeCompletedEventArgs once the exchange ends.
            Me.InvokeAsync("ChargePriorAuthorization", New Object() {ChargePriorAuthorizationRequest}, Me.ChargePriorAuthorizationOperationCompleted, userState)
        End Sub
        
        Private Sub OnChargePriorAuthorizationOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no subscribers.
            If (Not (Me.ChargePriorAuthorizationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds ChargePriorAuthorizationCompletedEventArgs from the raw completion data
                ' and raises it with this proxy as sender.
                RaiseEvent ChargePriorAuthorizationCompleted(Me, New ChargePriorAuthorizationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/RefundPriorCreditCardCharge", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function RefundPriorCreditCardCharge(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal RefundPriorCreditCardChargeRequest As RefundPriorCreditCardChargeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> RefundPriorCreditCardChargeResponse
            ' The card refund has its own request and response types. Like every call here, it
            ' carries the ApiAuthenticationValue header.
            Dim results() As Object = Me.Invoke("RefundPriorCreditCardCharge", New Object() {RefundPriorCreditCardChargeRequest})
            ' The single bare reply element is cast to RefundPriorCreditCardChargeResponse.
            Return CType(results(0),RefundPriorCreditCardChargeResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RefundPriorCreditCardChargeAsync(ByVal RefundPriorCreditCardChargeRequest As RefundPriorCreditCardChargeRequest)
            ' Forwards with Nothing as state to the overload that does the work.
            Me.RefundPriorCreditCardChargeAsync(RefundPriorCreditCardChargeRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RefundPriorCreditCardChargeAsync(ByVal RefundPriorCreditCardChargeRequest As RefundPriorCreditCardChargeRequest, ByVal userState As Object)
            ' Creates the refund callback on the first asynchronous refund and reuses it
            ' afterwards.
            If (Me.RefundPriorCreditCardChargeOperationCompleted Is Nothing) Then
                Me.RefundPriorCreditCardChargeOperationCompleted = AddressOf Me.OnRefundPriorCreditCardChargeOperationCompleted
            End If
            ' The operation name must stay in step with the blocking RefundPriorCreditCardCharge
            ' method for the metadata lookup to succeed.
            Me.InvokeAsync("RefundPriorCreditCardCharge", New Object() {RefundPriorCreditCardChargeRequest}, Me.RefundPriorCreditCardChargeOperationCompleted, userState)
        End Sub
        
        Private Sub OnRefundPriorCreditCardChargeOperationCompleted(ByVal arg As Object)
            ' An unsubscribed proxy ignores the refund outcome, including failures reported
            ' through Error.
            If (Not (Me.RefundPriorCreditCardChargeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the caller's userState through so that a handler can match the refund to
                ' its request.
                RaiseEvent RefundPriorCreditCardChargeCompleted(Me, New RefundPriorCreditCardChargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/RefundPriorWalletCharge", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Overloads Function RefundPriorWalletCharge(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal RefundPriorWalletChargeRequest As RefundPriorWalletChargeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> RefundPriorWalletChargeResponse
            ' The wallet refund mirrors the card refund but uses wallet-specific request and
            ' response types.
            Dim results() As Object = Me.Invoke("RefundPriorWalletCharge", New Object() {RefundPriorWalletChargeRequest})
            ' A reply of any other type than RefundPriorWalletChargeResponse makes this cast
            ' throw.
            Return CType(results(0),RefundPriorWalletChargeResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RefundPriorWalletChargeAsync(ByVal RefundPriorWalletChargeRequest As RefundPriorWalletChargeRequest)
            ' Convenience overload with no caller state.
            Me.RefundPriorWalletChargeAsync(RefundPriorWalletChargeRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RefundPriorWalletChargeAsync(ByVal RefundPriorWalletChargeRequest As RefundPriorWalletChargeRequest, ByVal userState As Object)
            ' This field is separate from the card refund callback, so the two refund kinds raise
            ' different events.
            If (Me.RefundPriorWalletChargeOperationCompleted Is Nothing) Then
                Me.RefundPriorWalletChargeOperationCompleted = AddressOf Me.OnRefundPriorWalletChargeOperationCompleted
            End If
            ' Starts the wallet refund and returns. The callback below finishes the exchange.
            Me.InvokeAsync("RefundPriorWalletCharge", New Object() {RefundPriorWalletChargeRequest}, Me.RefundPriorWalletChargeOperationCompleted, userState)
        End Sub
        
        Private Sub OnRefundPriorWalletChargeOperationCompleted(ByVal arg As Object)
            ' Reads the RefundPriorWalletChargeCompleted backing field when the call completes.
            If (Not (Me.RefundPriorWalletChargeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As in every handler in this class, the completion data is wrapped and raised on
                ' the proxy that issued the call.
                RaiseEvent RefundPriorWalletChargeCompleted(Me, New RefundPriorWalletChargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
	
End Namespace
