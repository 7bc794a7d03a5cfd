' Wraps a set of SOAP operations on parties, guests, guest social networks, customers, customer
' balance adjustments and files behind one client class built on SoapHttpClientProtocol. Each
' operation follows the same path: a blocking function hands the request to Invoke and casts the
' first result, a one-argument Async overload forwards to a two-argument one with no user state,
' and that overload lazily caches a callback delegate and starts InvokeAsync. When the call
' finishes, a private completion handler turns the generic InvokeCompletedEventArgs into the
' operation's own event args and raises the matching Completed event, but only if a handler is
' attached. The state shared across calls is the cached callback delegate for each operation, plus
' the ApiAuthenticationValue member that the SoapHeader attribute on every operation sends as a
' header. Nothing has to be called first, but the header member should be set before any request
' if the service expects it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    Partial Public Class SolneniaApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateCustomerBalanceAdjustment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateCustomerBalanceAdjustment(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateCustomerBalanceAdjustmentRequest As CreateCustomerBalanceAdjustmentRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateCustomerBalanceAdjustmentResponse
            ' Invoke serializes the request object directly as the SOAP body element (bare,
            ' literal style) under the api.solnenia.com namespace. It adds the
            ' ApiAuthenticationValue member as a header, posts the message to the client's Url and
            ' blocks until the reply is parsed. A SOAP fault returned by the server is thrown here
            ' as a SoapException instead of coming back as a value.
            Dim results() As Object = Me.Invoke("CreateCustomerBalanceAdjustment", New Object() {CreateCustomerBalanceAdjustmentRequest})
            ' Invoke returns one slot per return value and out parameter, and this method has only
            ' a return value, so the response is always at index 0. With Option Strict Off, CType
            ' converts at run time, and an object of another type would raise InvalidCastException
            ' here.
            Return CType(results(0),CreateCustomerBalanceAdjustmentResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateCustomerBalanceAdjustmentAsync(ByVal CreateCustomerBalanceAdjustmentRequest As CreateCustomerBalanceAdjustmentRequest)
            ' Forwarding with userState Nothing means the completion event reports UserState as
            ' Nothing. A caller running several adjustments at once that must tell the replies
            ' apart should use the two-argument overload.
            Me.CreateCustomerBalanceAdjustmentAsync(CreateCustomerBalanceAdjustmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateCustomerBalanceAdjustmentAsync(ByVal CreateCustomerBalanceAdjustmentRequest As CreateCustomerBalanceAdjustmentRequest, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous call for this client
            ' instance and then kept in this field, so later calls reuse the same delegate.
            If (Me.CreateCustomerBalanceAdjustmentOperationCompleted Is Nothing) Then
                Me.CreateCustomerBalanceAdjustmentOperationCompleted = AddressOf Me.OnCreateCustomerBalanceAdjustmentOperationCompleted
            End If
            ' InvokeAsync returns at once, and the outcome is later handed to the cached callback.
            ' The userState given here travels with the call, comes back in the event args and can
            ' be passed to CancelAsync to abort this particular call.
            Me.InvokeAsync("CreateCustomerBalanceAdjustment", New Object() {CreateCustomerBalanceAdjustmentRequest}, Me.CreateCustomerBalanceAdjustmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion of an asynchronous CreateCustomerBalanceAdjustment call. It is
        ''' reachable only through the delegate cached above.
        ''' </summary>
        Private Sub OnCreateCustomerBalanceAdjustmentOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. Testing it
            ' first skips the cast and the creation of event args that nobody would read.
            If (Not (Me.CreateCustomerBalanceAdjustmentCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback the completion data as an
                ' InvokeCompletedEventArgs typed as Object, so it must be cast back before its
                ' fields can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, not just element 0, so the event args type
                ' decides how to expose the response. Error and Cancelled are forwarded unchanged,
                ' which means a failed or cancelled call still raises this event instead of
                ' throwing.
                RaiseEvent CreateCustomerBalanceAdjustmentCompleted(Me, New CreateCustomerBalanceAdjustmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateParty", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateParty(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreatePartyRequest As CreatePartyRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreatePartyResponse
            ' The string passed to Invoke names the method of this class whose attributes drive
            ' serialization. Renaming CreateParty without changing the string would break the call
            ' at run time, even though it still compiles.
            Dim results() As Object = Me.Invoke("CreateParty", New Object() {CreatePartyRequest})
            ' This line is reached only if Invoke did not throw. results(0) then holds whatever
            ' the serializer produced for the CreatePartyResponse element.
            Return CType(results(0),CreatePartyResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreatePartyAsync(ByVal CreatePartyRequest As CreatePartyRequest)
            ' Delegating keeps the callback setup in the two-argument overload, so only one place
            ' needs changing.
            Me.CreatePartyAsync(CreatePartyRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreatePartyAsync(ByVal CreatePartyRequest As CreatePartyRequest, ByVal userState As Object)
            ' The check and the assignment are not synchronized. Two threads starting the first
            ' CreateParty call together may each build a delegate, but both point at the same
            ' handler, so the call behaves the same either way.
            If (Me.CreatePartyOperationCompleted Is Nothing) Then
                Me.CreatePartyOperationCompleted = AddressOf Me.OnCreatePartyOperationCompleted
            End If
            ' The request is wrapped in a one-element array to match the single bare parameter of
            ' CreateParty. InvokeAsync looks up that method's metadata by the name given here.
            Me.InvokeAsync("CreateParty", New Object() {CreatePartyRequest}, Me.CreatePartyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each completed asynchronous CreateParty call and turns the generic
        ''' completion data into CreatePartyCompletedEventArgs.
        ''' </summary>
        Private Sub OnCreatePartyOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreatePartyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The client itself is passed as sender, so one handler subscribed to several
                ' clients can tell which instance finished.
                RaiseEvent CreatePartyCompleted(Me, New CreatePartyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateParty", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateParty(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal UpdatePartyRequest As UpdatePartyRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> UpdatePartyResponse
            ' Same pattern as CreateParty. Only the operation name and the request and response
            ' types differ, and the name must still match this method's own name.
            Dim results() As Object = Me.Invoke("UpdateParty", New Object() {UpdatePartyRequest})
            ' For example, a successful call yields a one-element array whose element 0 is the
            ' UpdatePartyResponse, which is returned after the cast.
            Return CType(results(0),UpdatePartyResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdatePartyAsync(ByVal UpdatePartyRequest As UpdatePartyRequest)
            ' The event for this call will carry Nothing as its UserState.
            Me.UpdatePartyAsync(UpdatePartyRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdatePartyAsync(ByVal UpdatePartyRequest As UpdatePartyRequest, ByVal userState As Object)
            If (Me.UpdatePartyOperationCompleted Is Nothing) Then
                Me.UpdatePartyOperationCompleted = AddressOf Me.OnUpdatePartyOperationCompleted
            End If
            ' The call is started with the delegate cached in UpdatePartyOperationCompleted, so
            ' completion always goes through OnUpdatePartyOperationCompleted.
            Me.InvokeAsync("UpdateParty", New Object() {UpdatePartyRequest}, Me.UpdatePartyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UpdateParty. With no subscriber it does nothing, so the outcome
        ''' of the call, including any error, is dropped.
        ''' </summary>
        Private Sub OnUpdatePartyOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdatePartyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdatePartyCompleted(Me, New UpdatePartyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetParties", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetParties(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetPartiesRequest As GetPartiesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetPartiesResponse
            ' The calling thread is blocked for the whole network round trip. The wait is bounded
            ' by the client's Timeout property, and a timeout appears as an exception from Invoke.
            Dim results() As Object = Me.Invoke("GetParties", New Object() {GetPartiesRequest})
            Return CType(results(0),GetPartiesResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPartiesAsync(ByVal GetPartiesRequest As GetPartiesRequest)
            ' Forwarding with Nothing matches the event-based async pattern, where the short
            ' overload is the two-argument one without caller state.
            Me.GetPartiesAsync(GetPartiesRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPartiesAsync(ByVal GetPartiesRequest As GetPartiesRequest, ByVal userState As Object)
            ' The field is shared by every GetPartiesAsync call on this instance, so it is set at
            ' most once per instance unless two first calls race.
            If (Me.GetPartiesOperationCompleted Is Nothing) Then
                Me.GetPartiesOperationCompleted = AddressOf Me.OnGetPartiesOperationCompleted
            End If
            ' The completion callback is posted through the synchronization context captured when
            ' InvokeAsync starts. A Windows Forms caller therefore receives GetPartiesCompleted on
            ' its UI thread.
            Me.InvokeAsync("GetParties", New Object() {GetPartiesRequest}, Me.GetPartiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPartiesOperationCompleted(ByVal arg As Object)
            ' This only checks whether a handler is attached at the moment the call completes, not
            ' when it started. Subscribing after starting the call but before it finishes still
            ' delivers the result.
            If (Not (Me.GetPartiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPartiesCompleted(Me, New GetPartiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetGuests", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetGuests(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetGuestsRequest As GetGuestsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetGuestsResponse
            ' GetGuests shares the header and bare serialization settings with every other
            ' operation here, so changes to ApiAuthenticationValue apply to the next call of each
            ' one.
            Dim results() As Object = Me.Invoke("GetGuests", New Object() {GetGuestsRequest})
            Return CType(results(0),GetGuestsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetGuestsAsync(ByVal GetGuestsRequest As GetGuestsRequest)
            ' Forwards with no user state, so two overlapping GetGuests calls made this way cannot
            ' be told apart in the event.
            Me.GetGuestsAsync(GetGuestsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetGuestsAsync(ByVal GetGuestsRequest As GetGuestsRequest, ByVal userState As Object)
            If (Me.GetGuestsOperationCompleted Is Nothing) Then
                Me.GetGuestsOperationCompleted = AddressOf Me.OnGetGuestsOperationCompleted
            End If
            ' The request reference goes into the argument array as is and is serialized when the
            ' message is built. Changing it right after this call returns races with that
            ' serialization.
            Me.InvokeAsync("GetGuests", New Object() {GetGuestsRequest}, Me.GetGuestsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetGuestsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetGuestsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cancellation flag is copied as reported. Handlers should check Cancelled and
                ' Error before using the results.
                RaiseEvent GetGuestsCompleted(Me, New GetGuestsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetPartyGuests", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetPartyGuests(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetPartyGuestsRequest As GetPartyGuestsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetPartyGuestsResponse
            ' The request is sent as the only body element. A request of Nothing yields a body
            ' without that element, and the server decides how to answer.
            Dim results() As Object = Me.Invoke("GetPartyGuests", New Object() {GetPartyGuestsRequest})
            Return CType(results(0),GetPartyGuestsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPartyGuestsAsync(ByVal GetPartyGuestsRequest As GetPartyGuestsRequest)
            ' Calls the two-argument overload, which owns the callback caching.
            Me.GetPartyGuestsAsync(GetPartyGuestsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPartyGuestsAsync(ByVal GetPartyGuestsRequest As GetPartyGuestsRequest, ByVal userState As Object)
            If (Me.GetPartyGuestsOperationCompleted Is Nothing) Then
                ' Binds the handler to this instance, so completions raise events on the same
                ' client that started the call.
                Me.GetPartyGuestsOperationCompleted = AddressOf Me.OnGetPartyGuestsOperationCompleted
            End If
            ' For example, GetPartyGuestsAsync(reqA, "A") followed by GetPartyGuestsAsync(reqB,
            ' "B") starts two calls. Nothing here fixes the order in which they finish, so the
            ' UserState of each event ("A" or "B") tells which request it answers.
            Me.InvokeAsync("GetPartyGuests", New Object() {GetPartyGuestsRequest}, Me.GetPartyGuestsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPartyGuestsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPartyGuestsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event args wrap the raw Results array. Reading the typed response is
                ' left to GetPartyGuestsCompletedEventArgs.
                RaiseEvent GetPartyGuestsCompleted(Me, New GetPartyGuestsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetGuestSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetGuestSocialNetworks(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetGuestSocialNetworksRequest As GetGuestSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetGuestSocialNetworksResponse
            ' Reads a guest's social network data through the same blocking exchange. A transport
            ' failure such as a refused connection surfaces as a WebException rather than a
            ' SoapException.
            Dim results() As Object = Me.Invoke("GetGuestSocialNetworks", New Object() {GetGuestSocialNetworksRequest})
            ' The cast target must match the response type that the method's return attribute
            ' declares, because the serializer builds results(0) from that return type.
            Return CType(results(0),GetGuestSocialNetworksResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetGuestSocialNetworksAsync(ByVal GetGuestSocialNetworksRequest As GetGuestSocialNetworksRequest)
            ' Forwarding with Nothing lets callers that need no correlation skip the state
            ' argument.
            Me.GetGuestSocialNetworksAsync(GetGuestSocialNetworksRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetGuestSocialNetworksAsync(ByVal GetGuestSocialNetworksRequest As GetGuestSocialNetworksRequest, ByVal userState As Object)
            If (Me.GetGuestSocialNetworksOperationCompleted Is Nothing) Then
                Me.GetGuestSocialNetworksOperationCompleted = AddressOf Me.OnGetGuestSocialNetworksOperationCompleted
            End If
            ' The operation name here must stay the same as in the synchronous
            ' GetGuestSocialNetworks function, because both are resolved against that method's
            ' metadata.
            Me.InvokeAsync("GetGuestSocialNetworks", New Object() {GetGuestSocialNetworksRequest}, Me.GetGuestSocialNetworksOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetGuestSocialNetworksOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completion data, including any exception, is discarded
            ' silently.
            If (Not (Me.GetGuestSocialNetworksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetGuestSocialNetworksCompleted(Me, New GetGuestSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetGuestSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetGuestSocialNetworks(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetGuestSocialNetworksRequest As SetGuestSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetGuestSocialNetworksResponse
            ' SetGuestSocialNetworks changes data on the server. A caller that retries after a
            ' timeout exception cannot tell from this method alone whether the first attempt took
            ' effect.
            Dim results() As Object = Me.Invoke("SetGuestSocialNetworks", New Object() {SetGuestSocialNetworksRequest})
            Return CType(results(0),SetGuestSocialNetworksResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetGuestSocialNetworksAsync(ByVal SetGuestSocialNetworksRequest As SetGuestSocialNetworksRequest)
            ' The short overload gives the completion event a UserState of Nothing.
            Me.SetGuestSocialNetworksAsync(SetGuestSocialNetworksRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetGuestSocialNetworksAsync(ByVal SetGuestSocialNetworksRequest As SetGuestSocialNetworksRequest, ByVal userState As Object)
            If (Me.SetGuestSocialNetworksOperationCompleted Is Nothing) Then
                ' Caching here means every SetGuestSocialNetworksAsync call after the first skips
                ' delegate creation.
                Me.SetGuestSocialNetworksOperationCompleted = AddressOf Me.OnSetGuestSocialNetworksOperationCompleted
            End If
            ' The userState object is held until completion and returned unchanged in the event
            ' args.
            Me.InvokeAsync("SetGuestSocialNetworks", New Object() {SetGuestSocialNetworksRequest}, Me.SetGuestSocialNetworksOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetGuestSocialNetworksOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetGuestSocialNetworksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed straight through, so a server fault during an
                ' asynchronous set arrives here as a non-Nothing Error, not as a thrown exception.
                RaiseEvent SetGuestSocialNetworksCompleted(Me, New SetGuestSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateGuest", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateGuest(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateGuestRequest As CreateGuestRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateGuestResponse
            ' Creates a guest through the same header-bearing SOAP call. Like every synchronous
            ' method here, it throws instead of returning an error value.
            Dim results() As Object = Me.Invoke("CreateGuest", New Object() {CreateGuestRequest})
            Return CType(results(0),CreateGuestResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateGuestAsync(ByVal CreateGuestRequest As CreateGuestRequest)
            ' Forwards with Nothing. Use the two-argument overload to attach, for example, a local
            ' record id to match against UserState later.
            Me.CreateGuestAsync(CreateGuestRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateGuestAsync(ByVal CreateGuestRequest As CreateGuestRequest, ByVal userState As Object)
            If (Me.CreateGuestOperationCompleted Is Nothing) Then
                Me.CreateGuestOperationCompleted = AddressOf Me.OnCreateGuestOperationCompleted
            End If
            ' For example, CreateGuestAsync(req, 7) leads to a CreateGuestCompleted event whose
            ' UserState is 7, whatever the server returned.
            Me.InvokeAsync("CreateGuest", New Object() {CreateGuestRequest}, Me.CreateGuestOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateGuestOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateGuestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completed event fires once per finished CreateGuest call that has a
                ' subscriber, with the original userState attached.
                RaiseEvent CreateGuestCompleted(Me, New CreateGuestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateGuest", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateGuest(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal UpdateGuestRequest As UpdateGuestRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> UpdateGuestResponse
            ' Update counterpart of CreateGuest. Same action-name rule: the string must equal this
            ' method's name.
            Dim results() As Object = Me.Invoke("UpdateGuest", New Object() {UpdateGuestRequest})
            Return CType(results(0),UpdateGuestResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateGuestAsync(ByVal UpdateGuestRequest As UpdateGuestRequest)
            ' With no state supplied, overlapping UpdateGuest calls are told apart only by the
            ' order of their events.
            Me.UpdateGuestAsync(UpdateGuestRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateGuestAsync(ByVal UpdateGuestRequest As UpdateGuestRequest, ByVal userState As Object)
            If (Me.UpdateGuestOperationCompleted Is Nothing) Then
                Me.UpdateGuestOperationCompleted = AddressOf Me.OnUpdateGuestOperationCompleted
            End If
            ' Starting the call never blocks, and any failure is reported only through
            ' UpdateGuestCompleted.
            Me.InvokeAsync("UpdateGuest", New Object() {UpdateGuestRequest}, Me.UpdateGuestOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateGuestOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateGuestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this client, and the args carry the original userState for
                ' correlation.
                RaiseEvent UpdateGuestCompleted(Me, New UpdateGuestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/AddPartyGuests", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function AddPartyGuests(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal AddPartyGuestsRequest As AddPartyGuestsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> AddPartyGuestsResponse
            ' The request is sent whole, and the service applies it in one call. This method does
            ' not split or loop over the guests.
            Dim results() As Object = Me.Invoke("AddPartyGuests", New Object() {AddPartyGuestsRequest})
            ' The response object is returned as the serializer built it, with no further checks.
            Return CType(results(0),AddPartyGuestsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddPartyGuestsAsync(ByVal AddPartyGuestsRequest As AddPartyGuestsRequest)
            ' Forwards to the overload that takes state, with Nothing.
            Me.AddPartyGuestsAsync(AddPartyGuestsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddPartyGuestsAsync(ByVal AddPartyGuestsRequest As AddPartyGuestsRequest, ByVal userState As Object)
            If (Me.AddPartyGuestsOperationCompleted Is Nothing) Then
                Me.AddPartyGuestsOperationCompleted = AddressOf Me.OnAddPartyGuestsOperationCompleted
            End If
            ' The cached delegate and the request array are handed to InvokeAsync, which owns the
            ' call until it completes or is cancelled.
            Me.InvokeAsync("AddPartyGuests", New Object() {AddPartyGuestsRequest}, Me.AddPartyGuestsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddPartyGuestsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddPartyGuestsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState keep the order the
                ' AddPartyGuestsCompletedEventArgs constructor expects.
                RaiseEvent AddPartyGuestsCompleted(Me, New AddPartyGuestsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/RemovePartyGuests", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function RemovePartyGuests(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal RemovePartyGuestsRequest As RemovePartyGuestsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> RemovePartyGuestsResponse
            ' Mirror of AddPartyGuests. The request is serialized bare, and the reply is the first
            ' element of the results.
            Dim results() As Object = Me.Invoke("RemovePartyGuests", New Object() {RemovePartyGuestsRequest})
            Return CType(results(0),RemovePartyGuestsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemovePartyGuestsAsync(ByVal RemovePartyGuestsRequest As RemovePartyGuestsRequest)
            ' Passes Nothing as state.
            Me.RemovePartyGuestsAsync(RemovePartyGuestsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemovePartyGuestsAsync(ByVal RemovePartyGuestsRequest As RemovePartyGuestsRequest, ByVal userState As Object)
            If (Me.RemovePartyGuestsOperationCompleted Is Nothing) Then
                Me.RemovePartyGuestsOperationCompleted = AddressOf Me.OnRemovePartyGuestsOperationCompleted
            End If
            ' The completion reaches OnRemovePartyGuestsOperationCompleted through the delegate
            ' cached on the first call.
            Me.InvokeAsync("RemovePartyGuests", New Object() {RemovePartyGuestsRequest}, Me.RemovePartyGuestsOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemovePartyGuestsOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemovePartyGuestsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached, with errors delivered in the args
                ' instead of thrown.
                RaiseEvent RemovePartyGuestsCompleted(Me, New RemovePartyGuestsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCustomers", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCustomers(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCustomersRequest As GetCustomersRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCustomersResponse
            ' Queries customers with the same blocking SOAP exchange. The size of the reply only
            ' affects how long Invoke takes to parse it.
            Dim results() As Object = Me.Invoke("GetCustomers", New Object() {GetCustomersRequest})
            Return CType(results(0),GetCustomersResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomersAsync(ByVal GetCustomersRequest As GetCustomersRequest)
            ' Forwards with no user state.
            Me.GetCustomersAsync(GetCustomersRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomersAsync(ByVal GetCustomersRequest As GetCustomersRequest, ByVal userState As Object)
            If (Me.GetCustomersOperationCompleted Is Nothing) Then
                Me.GetCustomersOperationCompleted = AddressOf Me.OnGetCustomersOperationCompleted
            End If
            ' The operation name matches the synchronous GetCustomers method, whose attributes
            ' define the message shape for this asynchronous call too.
            Me.InvokeAsync("GetCustomers", New Object() {GetCustomersRequest}, Me.GetCustomersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args are built from the full completion data so handlers can inspect
                ' Error before reading any results.
                RaiseEvent GetCustomersCompleted(Me, New GetCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetFileContents", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetFileContents(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetFileContentsRequest As GetFileContentsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetFileContentsResponse
            ' Fetches file contents. The whole response is deserialized in memory before Invoke
            ' returns, so large files are held in full in the returned object.
            Dim results() As Object = Me.Invoke("GetFileContents", New Object() {GetFileContentsRequest})
            ' Because Invoke parses the entire reply first, the returned GetFileContentsResponse
            ' holds everything the service sent.
            Return CType(results(0),GetFileContentsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFileContentsAsync(ByVal GetFileContentsRequest As GetFileContentsRequest)
            ' Forwards with Nothing.
            Me.GetFileContentsAsync(GetFileContentsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFileContentsAsync(ByVal GetFileContentsRequest As GetFileContentsRequest, ByVal userState As Object)
            If (Me.GetFileContentsOperationCompleted Is Nothing) Then
                Me.GetFileContentsOperationCompleted = AddressOf Me.OnGetFileContentsOperationCompleted
            End If
            ' File downloads can be slow. The userState given here is the handle for CancelAsync
            ' if the caller wants to stop waiting.
            Me.InvokeAsync("GetFileContents", New Object() {GetFileContentsRequest}, Me.GetFileContentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFileContentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFileContentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was stopped through CancelAsync, and then the
                ' results should not be read.
                RaiseEvent GetFileContentsCompleted(Me, New GetFileContentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetFiles", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetFiles(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetFilesRequest As GetFilesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetFilesResponse
            ' Lists files with the same header and bare serialization as every other operation in
            ' this class.
            Dim results() As Object = Me.Invoke("GetFiles", New Object() {GetFilesRequest})
            ' The first result slot holds the GetFilesResponse built by the serializer.
            Return CType(results(0),GetFilesResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFilesAsync(ByVal GetFilesRequest As GetFilesRequest)
            ' Forwards to the two-argument overload with no user state.
            Me.GetFilesAsync(GetFilesRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFilesAsync(ByVal GetFilesRequest As GetFilesRequest, ByVal userState As Object)
            ' As with the other operations, the callback delegate is created on the first
            ' asynchronous call and reused afterwards.
            If (Me.GetFilesOperationCompleted Is Nothing) Then
                Me.GetFilesOperationCompleted = AddressOf Me.OnGetFilesOperationCompleted
            End If
            ' InvokeAsync starts the GetFiles call and returns at once. The outcome arrives
            ' through the delegate cached in GetFilesOperationCompleted, together with the given
            ' userState.
            Me.InvokeAsync("GetFiles", New Object() {GetFilesRequest}, Me.GetFilesOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
