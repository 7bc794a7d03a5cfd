' Client-side SOAP calls for one service: deleting an email template, managing mail folders
' (ensure, create, update, delete, empty), and reading or writing the social network lists of
' customers and customer leads. Each operation is built from three cooperating pieces: a blocking
' function that sends the request through Invoke and casts the first result, a pair of Async
' overloads that start the same call through InvokeAsync, and a private callback that turns the
' completion data into that operation's Completed event. Every operation sends the current value
' of the ApiAuthenticationValue member as a SOAP header. Each operation keeps its completion
' delegate in a field, which is created on the first async call and reused afterwards.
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
        
        ''' <summary>
        ''' The header attribute serializes whatever ApiAuthenticationValue holds at call time into
        ''' the SOAP header. Bare parameter style makes the request object itself the body element
        ''' instead of wrapping it in an operation element, and Literal use writes it exactly as its
        ''' XML serialization attributes describe.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DeleteEmailTemplate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DeleteEmailTemplate(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal DeleteEmailTemplateRequest As DeleteEmailTemplateRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> DeleteEmailTemplateResponse
            ' Invoke serializes the request, posts it and blocks until the reply is parsed. A SOAP
            ' fault returned by the service surfaces here as an exception, not as a response
            ' object.
            Dim results() As Object = Me.Invoke("DeleteEmailTemplate", New Object() {DeleteEmailTemplateRequest})
            ' The method has no ByRef parameters, so index 0, the deserialized return value, is
            ' the only entry. A reply of another type would fail this cast with an
            ' InvalidCastException, while a Nothing result passes through as Nothing.
            Return CType(results(0),DeleteEmailTemplateResponse)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state. Handlers of the Completed event
        ''' then see Nothing as UserState and cannot use it to tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub DeleteEmailTemplateAsync(ByVal DeleteEmailTemplateRequest As DeleteEmailTemplateRequest)
            Me.DeleteEmailTemplateAsync(DeleteEmailTemplateRequest, Nothing)
        End Sub
        
        Public Overloads Sub DeleteEmailTemplateAsync(ByVal DeleteEmailTemplateRequest As DeleteEmailTemplateRequest, ByVal userState As Object)
            ' The delegate is built only on the first async call and is then shared by every later
            ' call of this operation, so no new delegate is allocated per request.
            If (Me.DeleteEmailTemplateOperationCompleted Is Nothing) Then
                Me.DeleteEmailTemplateOperationCompleted = AddressOf Me.OnDeleteEmailTemplateOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply, a fault or a cancellation arrives, the
            ' framework calls the stored delegate with an InvokeCompletedEventArgs, and userState
            ' is carried through to it unchanged.
            Me.InvokeAsync("DeleteEmailTemplate", New Object() {DeleteEmailTemplateRequest}, Me.DeleteEmailTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteEmailTemplateOperationCompleted(ByVal arg As Object)
            ' VB stores an event's subscribers in the hidden field named after the event plus
            ' "Event". RaiseEvent alone would do nothing without subscribers; this test also skips
            ' the cast and the args allocation in that case.
            If (Not (Me.DeleteEmailTemplateCompletedEvent) Is Nothing) Then
                ' The framework calls this delegate with an InvokeCompletedEventArgs, so the cast
                ' recovers the Results, Error, Cancelled and UserState of the finished call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed along as they arrived instead of being thrown
                ' here. A failed or cancelled async call therefore reaches the caller only through
                ' this event.
                RaiseEvent DeleteEmailTemplateCompleted(Me, New DeleteEmailTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/EnsureMailFolders", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function EnsureMailFolders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal EnsureMailFoldersRequest As EnsureMailFoldersRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> EnsureMailFoldersResponse
            ' The request goes out through the same blocking path as the other operations. The
            ' EnsureMailFoldersAsync overloads below send the same request without holding the
            ' calling thread.
            Dim results() As Object = Me.Invoke("EnsureMailFolders", New Object() {EnsureMailFoldersRequest})
            ' Only the first result slot is used. A response element the serializer maps to
            ' nothing comes back as Nothing and is returned without error.
            Return CType(results(0),EnsureMailFoldersResponse)
        End Function
        
        ''' <summary>
        ''' Delegates to the two-argument overload with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub EnsureMailFoldersAsync(ByVal EnsureMailFoldersRequest As EnsureMailFoldersRequest)
            Me.EnsureMailFoldersAsync(EnsureMailFoldersRequest, Nothing)
        End Sub
        
        Public Overloads Sub EnsureMailFoldersAsync(ByVal EnsureMailFoldersRequest As EnsureMailFoldersRequest, ByVal userState As Object)
            ' Lazy creation: the field stays Nothing until the first async ensure call, and from
            ' then on every call reuses the same callback.
            If (Me.EnsureMailFoldersOperationCompleted Is Nothing) Then
                Me.EnsureMailFoldersOperationCompleted = AddressOf Me.OnEnsureMailFoldersOperationCompleted
            End If
            ' The operation name must be the same string as in the synchronous EnsureMailFolders
            ' call, because the framework looks up the SOAP metadata for the call by that name on
            ' this class.
            Me.InvokeAsync("EnsureMailFolders", New Object() {EnsureMailFoldersRequest}, Me.EnsureMailFoldersOperationCompleted, userState)
        End Sub
        
        Private Sub OnEnsureMailFoldersOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is dropped silently. A caller that starts the
            ' async call before attaching a handler can still receive the event if the handler is
            ' attached before the reply arrives.
            If (Not (Me.EnsureMailFoldersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the object given to EnsureMailFoldersAsync, so one handler can
                ' match replies to the requests that caused them.
                RaiseEvent EnsureMailFoldersCompleted(Me, New EnsureMailFoldersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateMailFolder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateMailFolder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateMailFolderRequest As CreateMailFolderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateMailFolderResponse
            ' Invoke finds the SOAP attributes by method name through reflection, so renaming
            ' CreateMailFolder without changing this string would break the call at run time, not
            ' at build time.
            Dim results() As Object = Me.Invoke("CreateMailFolder", New Object() {CreateMailFolderRequest})
            ' The cast trusts the service to return a CreateMailFolderResponse element for this
            ' action. Any other element type throws here.
            Return CType(results(0),CreateMailFolderResponse)
        End Function
        
        Public Overloads Sub CreateMailFolderAsync(ByVal CreateMailFolderRequest As CreateMailFolderRequest)
            ' Same as the two-argument overload, but with no state object.
            Me.CreateMailFolderAsync(CreateMailFolderRequest, Nothing)
        End Sub
        
        Public Overloads Sub CreateMailFolderAsync(ByVal CreateMailFolderRequest As CreateMailFolderRequest, ByVal userState As Object)
            ' The check-then-assign is done on each async call. The assignment happens only while
            ' the field is still Nothing.
            If (Me.CreateMailFolderOperationCompleted Is Nothing) Then
                Me.CreateMailFolderOperationCompleted = AddressOf Me.OnCreateMailFolderOperationCompleted
            End If
            ' Completion is dispatched through the SynchronizationContext captured when
            ' InvokeAsync starts the call, so in a UI application the event fires back on the
            ' starting thread.
            Me.InvokeAsync("CreateMailFolder", New Object() {CreateMailFolderRequest}, Me.CreateMailFolderOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateMailFolderOperationCompleted(ByVal arg As Object)
            ' The subscriber check comes before the cast, so no work is done for calls nobody is
            ' waiting on.
            If (Not (Me.CreateMailFolderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object is new for each completion, and Results is the same object array
                ' that the synchronous path would have indexed.
                RaiseEvent CreateMailFolderCompleted(Me, New CreateMailFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateMailFolder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateMailFolder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal UpdateMailFolderRequest As UpdateMailFolderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> UpdateMailFolderResponse
            ' The blocking update call. The request object is sent as the whole SOAP body because
            ' of the Bare parameter style declared above.
            Dim results() As Object = Me.Invoke("UpdateMailFolder", New Object() {UpdateMailFolderRequest})
            ' Returns the first result cast to UpdateMailFolderResponse. This assumes the reply
            ' deserialized into that type.
            Return CType(results(0),UpdateMailFolderResponse)
        End Function
        
        Public Overloads Sub UpdateMailFolderAsync(ByVal UpdateMailFolderRequest As UpdateMailFolderRequest)
            ' Starts the update without user state.
            Me.UpdateMailFolderAsync(UpdateMailFolderRequest, Nothing)
        End Sub
        
        Public Overloads Sub UpdateMailFolderAsync(ByVal UpdateMailFolderRequest As UpdateMailFolderRequest, ByVal userState As Object)
            ' The delegate field is reused for the life of this client instance, once it has been
            ' set.
            If (Me.UpdateMailFolderOperationCompleted Is Nothing) Then
                Me.UpdateMailFolderOperationCompleted = AddressOf Me.OnUpdateMailFolderOperationCompleted
            End If
            ' The request array holds exactly one element, matching the single parameter of
            ' UpdateMailFolder. The framework serializes it with the same rules the synchronous
            ' call uses.
            Me.InvokeAsync("UpdateMailFolder", New Object() {UpdateMailFolderRequest}, Me.UpdateMailFolderOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMailFolderOperationCompleted(ByVal arg As Object)
            ' Same subscriber test as the other callbacks. Without it, RaiseEvent would still be
            ' harmless, but the args object would be built for nothing.
            If (Not (Me.UpdateMailFolderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A fault from the service appears as a non-Nothing Error in the raised args, not
                ' as an exception on the calling thread.
                RaiseEvent UpdateMailFolderCompleted(Me, New UpdateMailFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DeleteMailFolder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DeleteMailFolder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal DeleteMailFolderRequest As DeleteMailFolderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> DeleteMailFolderResponse
            ' A SOAP fault or transport error from the delete request is thrown from this line to
            ' the caller.
            Dim results() As Object = Me.Invoke("DeleteMailFolder", New Object() {DeleteMailFolderRequest})
            ' The response is returned as received, and nothing in this method inspects its
            ' contents.
            Return CType(results(0),DeleteMailFolderResponse)
        End Function
        
        Public Overloads Sub DeleteMailFolderAsync(ByVal DeleteMailFolderRequest As DeleteMailFolderRequest)
            ' No-state overload. Every completion it triggers reports Nothing as UserState.
            Me.DeleteMailFolderAsync(DeleteMailFolderRequest, Nothing)
        End Sub
        
        Public Overloads Sub DeleteMailFolderAsync(ByVal DeleteMailFolderRequest As DeleteMailFolderRequest, ByVal userState As Object)
            ' Created on first use and reused afterwards.
            If (Me.DeleteMailFolderOperationCompleted Is Nothing) Then
                Me.DeleteMailFolderOperationCompleted = AddressOf Me.OnDeleteMailFolderOperationCompleted
            End If
            ' The same operation name and single-element argument array as the blocking
            ' DeleteMailFolder call, with the shared completion delegate and the caller's state.
            Me.InvokeAsync("DeleteMailFolder", New Object() {DeleteMailFolderRequest}, Me.DeleteMailFolderOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteMailFolderOperationCompleted(ByVal arg As Object)
            ' This test skips event construction when no handler is attached.
            If (Not (Me.DeleteMailFolderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is forwarded as reported by the framework, so handlers can separate
                ' cancelled calls from failed ones through Error.
                RaiseEvent DeleteMailFolderCompleted(Me, New DeleteMailFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/EmptyMailFolder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function EmptyMailFolder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal EmptyMailFolderRequest As EmptyMailFolderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> EmptyMailFolderResponse
            ' The blocking call for emptying a folder uses the same Invoke path and authentication
            ' header as every other operation here.
            Dim results() As Object = Me.Invoke("EmptyMailFolder", New Object() {EmptyMailFolderRequest})
            ' The first result slot holds the EmptyMailFolderResponse. A wrong reply type throws
            ' InvalidCastException.
            Return CType(results(0),EmptyMailFolderResponse)
        End Function
        
        Public Overloads Sub EmptyMailFolderAsync(ByVal EmptyMailFolderRequest As EmptyMailFolderRequest)
            ' Forwards to the overload that takes state, passing Nothing.
            Me.EmptyMailFolderAsync(EmptyMailFolderRequest, Nothing)
        End Sub
        
        Public Overloads Sub EmptyMailFolderAsync(ByVal EmptyMailFolderRequest As EmptyMailFolderRequest, ByVal userState As Object)
            ' The delegate is assigned once per client instance, on the first async empty call.
            If (Me.EmptyMailFolderOperationCompleted Is Nothing) Then
                Me.EmptyMailFolderOperationCompleted = AddressOf Me.OnEmptyMailFolderOperationCompleted
            End If
            ' The operation name string must stay equal to the method name EmptyMailFolder for the
            ' framework to find the method's SOAP settings.
            Me.InvokeAsync("EmptyMailFolder", New Object() {EmptyMailFolderRequest}, Me.EmptyMailFolderOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmptyMailFolderOperationCompleted(ByVal arg As Object)
            ' Nothing is raised if no one has subscribed.
            If (Not (Me.EmptyMailFolderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values of the finished call are forwarded into the event args
                ' unchanged.
                RaiseEvent EmptyMailFolderCompleted(Me, New EmptyMailFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCustomerSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCustomerSocialNetworks(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCustomerSocialNetworksRequest As GetCustomerSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCustomerSocialNetworksResponse
            ' The blocking call that reads a customer's social networks. It sends the request as
            ' the SOAP body, with the authentication header.
            Dim results() As Object = Me.Invoke("GetCustomerSocialNetworks", New Object() {GetCustomerSocialNetworksRequest})
            ' The whole reply is returned as one GetCustomerSocialNetworksResponse taken from the
            ' first result slot.
            Return CType(results(0),GetCustomerSocialNetworksResponse)
        End Function
        
        Public Overloads Sub GetCustomerSocialNetworksAsync(ByVal GetCustomerSocialNetworksRequest As GetCustomerSocialNetworksRequest)
            ' Starts the read with Nothing as state.
            Me.GetCustomerSocialNetworksAsync(GetCustomerSocialNetworksRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerSocialNetworksAsync(ByVal GetCustomerSocialNetworksRequest As GetCustomerSocialNetworksRequest, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate for this operation.
            If (Me.GetCustomerSocialNetworksOperationCompleted Is Nothing) Then
                Me.GetCustomerSocialNetworksOperationCompleted = AddressOf Me.OnGetCustomerSocialNetworksOperationCompleted
            End If
            ' The call runs in the background, and the caller learns of the result only through
            ' GetCustomerSocialNetworksCompleted.
            Me.InvokeAsync("GetCustomerSocialNetworks", New Object() {GetCustomerSocialNetworksRequest}, Me.GetCustomerSocialNetworksOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerSocialNetworksOperationCompleted(ByVal arg As Object)
            ' Stops here when no handler has been attached to the event.
            If (Not (Me.GetCustomerSocialNetworksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized response for the handler, and Error is set if the
                ' call failed.
                RaiseEvent GetCustomerSocialNetworksCompleted(Me, New GetCustomerSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCustomerLeadSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCustomerLeadSocialNetworks(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCustomerLeadSocialNetworksRequest As GetCustomerLeadSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCustomerLeadSocialNetworksResponse
            ' The blocking read for customer leads follows the same Invoke-and-cast pattern as the
            ' customer read above, with its own request and response types.
            Dim results() As Object = Me.Invoke("GetCustomerLeadSocialNetworks", New Object() {GetCustomerLeadSocialNetworksRequest})
            ' Returns the lead response from the first result slot, or throws on a type mismatch.
            Return CType(results(0),GetCustomerLeadSocialNetworksResponse)
        End Function
        
        Public Overloads Sub GetCustomerLeadSocialNetworksAsync(ByVal GetCustomerLeadSocialNetworksRequest As GetCustomerLeadSocialNetworksRequest)
            ' Passes Nothing as state to the full overload.
            Me.GetCustomerLeadSocialNetworksAsync(GetCustomerLeadSocialNetworksRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerLeadSocialNetworksAsync(ByVal GetCustomerLeadSocialNetworksRequest As GetCustomerLeadSocialNetworksRequest, ByVal userState As Object)
            ' The delegate is created once and kept in its field for later calls.
            If (Me.GetCustomerLeadSocialNetworksOperationCompleted Is Nothing) Then
                Me.GetCustomerLeadSocialNetworksOperationCompleted = AddressOf Me.OnGetCustomerLeadSocialNetworksOperationCompleted
            End If
            ' The request is wrapped in a one-element array, matching the method's single
            ' parameter.
            Me.InvokeAsync("GetCustomerLeadSocialNetworks", New Object() {GetCustomerLeadSocialNetworksRequest}, Me.GetCustomerLeadSocialNetworksOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerLeadSocialNetworksOperationCompleted(ByVal arg As Object)
            ' This test skips the cast and the event when nobody listens.
            If (Not (Me.GetCustomerLeadSocialNetworksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets one handler match this completion to the request that started it.
                RaiseEvent GetCustomerLeadSocialNetworksCompleted(Me, New GetCustomerLeadSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetCustomerSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetCustomerSocialNetworks(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetCustomerSocialNetworksRequest As SetCustomerSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetCustomerSocialNetworksResponse
            ' The blocking write of a customer's social networks. The request object carries
            ' whatever the server should store, and this method does not look inside it.
            Dim results() As Object = Me.Invoke("SetCustomerSocialNetworks", New Object() {SetCustomerSocialNetworksRequest})
            ' The service's answer comes back as a SetCustomerSocialNetworksResponse from the
            ' first result slot.
            Return CType(results(0),SetCustomerSocialNetworksResponse)
        End Function
        
        Public Overloads Sub SetCustomerSocialNetworksAsync(ByVal SetCustomerSocialNetworksRequest As SetCustomerSocialNetworksRequest)
            ' Starts the write with Nothing as state.
            Me.SetCustomerSocialNetworksAsync(SetCustomerSocialNetworksRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetCustomerSocialNetworksAsync(ByVal SetCustomerSocialNetworksRequest As SetCustomerSocialNetworksRequest, ByVal userState As Object)
            ' Sets the shared completion delegate if this is the first async write on this client.
            If (Me.SetCustomerSocialNetworksOperationCompleted Is Nothing) Then
                Me.SetCustomerSocialNetworksOperationCompleted = AddressOf Me.OnSetCustomerSocialNetworksOperationCompleted
            End If
            ' The operation name must match SetCustomerSocialNetworks exactly, because the
            ' framework resolves the SOAP action and serialization settings by that name.
            Me.InvokeAsync("SetCustomerSocialNetworks", New Object() {SetCustomerSocialNetworksRequest}, Me.SetCustomerSocialNetworksOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetCustomerSocialNetworksOperationCompleted(ByVal arg As Object)
            ' This guard skips raising the event when there are no handlers.
            If (Not (Me.SetCustomerSocialNetworksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any failure of the write reaches handlers only through Error in these args,
                ' because nothing is thrown on the completion thread.
                RaiseEvent SetCustomerSocialNetworksCompleted(Me, New SetCustomerSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
