' Wraps fourteen SOAP operations as methods of a SoapHttpClientProtocol proxy. The operations
' cover customer leads, customer walls, items, customer files, inquiries and balances. Each
' operation comes in a blocking form and an event-based asynchronous form. Each blocking method
' hands its single request object to Invoke under the operation's name and casts the first
' returned value to the matching response type. Each asynchronous pair funnels into one overload
' that lazily caches a completion delegate, starts InvokeAsync with the caller's userState, and
' lets a private handler repack the completion data into a typed event. All calls share the
' instance's Url, timeout and the ApiAuthenticationValue header member named in every
' SoapHeaderAttribute, so setting that member once on the instance affects every later call.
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
        ''' The header attribute makes each call serialize the current value of the
        ''' ApiAuthenticationValue member into the SOAP header. The action URI is sent as the
        ''' request's SOAPAction. Literal means the body follows the schema rather than SOAP
        ''' encoding. Bare means the request object itself becomes the body element, with no wrapper
        ''' element named after the method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetCustomerLeadSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetCustomerLeadSocialNetworks(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetCustomerLeadSocialNetworksRequest As SetCustomerLeadSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetCustomerLeadSocialNetworksResponse
            ' Invoke serializes the one request argument and blocks the calling thread until the
            ' response arrives. It turns a SOAP fault into a SoapException, so service errors
            ' surface here as exceptions rather than as a returned value.
            Dim results() As Object = Me.Invoke("SetCustomerLeadSocialNetworks", New Object() {SetCustomerLeadSocialNetworksRequest})
            ' Index 0 of the returned array holds the deserialized return value. With no ByRef
            ' parameters it is the only entry, and the cast fails only if a value of another type
            ' comes back.
            Return CType(results(0),SetCustomerLeadSocialNetworksResponse)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the completion cannot be told apart by its state. Use
        ''' the two-argument overload when several calls of this operation may be pending at once.
        ''' </summary>
        Public Overloads Sub SetCustomerLeadSocialNetworksAsync(ByVal SetCustomerLeadSocialNetworksRequest As SetCustomerLeadSocialNetworksRequest)
            Me.SetCustomerLeadSocialNetworksAsync(SetCustomerLeadSocialNetworksRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetCustomerLeadSocialNetworksAsync(ByVal SetCustomerLeadSocialNetworksRequest As SetCustomerLeadSocialNetworksRequest, ByVal userState As Object)
            ' The delegate is built on first use and kept on the instance. Every later
            ' asynchronous call of this operation reuses the same callback instead of allocating a
            ' new one.
            If (Me.SetCustomerLeadSocialNetworksOperationCompleted Is Nothing) Then
                Me.SetCustomerLeadSocialNetworksOperationCompleted = AddressOf Me.OnSetCustomerLeadSocialNetworksOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange finishes, fails or is cancelled, the
            ' cached callback runs through the synchronization context captured at this call.
            ' userState is carried through unchanged, which is also the token CancelAsync takes to
            ' stop this particular call.
            Me.InvokeAsync("SetCustomerLeadSocialNetworks", New Object() {SetCustomerLeadSocialNetworksRequest}, Me.SetCustomerLeadSocialNetworksOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetCustomerLeadSocialNetworksOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. In that
            ' case the completion, including any error it carried, is dropped without building
            ' event arguments.
            If (Not (Me.SetCustomerLeadSocialNetworksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState go straight into the typed arguments.
                ' When Error is set or Cancelled is true, Results holds no usable response, so
                ' handlers need to test those two first.
                RaiseEvent SetCustomerLeadSocialNetworksCompleted(Me, New SetCustomerLeadSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The binding matches the other operations here; only the action URI and the request and
        ''' response types differ. Renaming the operation means changing this URI and the name
        ''' strings passed to Invoke and InvokeAsync together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateCustomerWallItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateCustomerWallItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateCustomerWallItemRequest As CreateCustomerWallItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateCustomerWallItemResponse
            ' The string passed to Invoke must equal this method's own name, because the framework
            ' finds the SOAP metadata by looking up the proxy method with that name. A mismatch
            ' fails at call time, not at compile time.
            Dim results() As Object = Me.Invoke("CreateCustomerWallItem", New Object() {CreateCustomerWallItemRequest})
            Return CType(results(0),CreateCustomerWallItemResponse)
        End Function
        
        Public Overloads Sub CreateCustomerWallItemAsync(ByVal CreateCustomerWallItemRequest As CreateCustomerWallItemRequest)
            Me.CreateCustomerWallItemAsync(CreateCustomerWallItemRequest, Nothing)
        End Sub
        
        Public Overloads Sub CreateCustomerWallItemAsync(ByVal CreateCustomerWallItemRequest As CreateCustomerWallItemRequest, ByVal userState As Object)
            ' For example, three back-to-back calls with states a, b and c create the delegate
            ' only on the first call. All three share it, and with a handler attached each raises
            ' CreateCustomerWallItemCompleted once with its own state.
            If (Me.CreateCustomerWallItemOperationCompleted Is Nothing) Then
                Me.CreateCustomerWallItemOperationCompleted = AddressOf Me.OnCreateCustomerWallItemOperationCompleted
            End If
            Me.InvokeAsync("CreateCustomerWallItem", New Object() {CreateCustomerWallItemRequest}, Me.CreateCustomerWallItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateCustomerWallItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateCustomerWallItemCompletedEvent) Is Nothing) Then
                ' The argument is typed Object only to fit the SendOrPostCallback signature that
                ' InvokeAsync expects. What actually arrives is the InvokeCompletedEventArgs built
                ' for this call, so the cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateCustomerWallItemCompleted(Me, New CreateCustomerWallItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DeleteCustomerWallItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DeleteCustomerWallItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal DeleteCustomerWallItemRequest As DeleteCustomerWallItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> DeleteCustomerWallItemResponse
            ' The call is synchronous, so a UI thread calling it stays blocked for the whole round
            ' trip. DeleteCustomerWallItemAsync avoids that.
            Dim results() As Object = Me.Invoke("DeleteCustomerWallItem", New Object() {DeleteCustomerWallItemRequest})
            Return CType(results(0),DeleteCustomerWallItemResponse)
        End Function
        
        ''' <summary>
        ''' This overload forwards to the state-taking overload, so the delegate caching and the
        ''' invocation live in one place.
        ''' </summary>
        Public Overloads Sub DeleteCustomerWallItemAsync(ByVal DeleteCustomerWallItemRequest As DeleteCustomerWallItemRequest)
            Me.DeleteCustomerWallItemAsync(DeleteCustomerWallItemRequest, Nothing)
        End Sub
        
        Public Overloads Sub DeleteCustomerWallItemAsync(ByVal DeleteCustomerWallItemRequest As DeleteCustomerWallItemRequest, ByVal userState As Object)
            If (Me.DeleteCustomerWallItemOperationCompleted Is Nothing) Then
                Me.DeleteCustomerWallItemOperationCompleted = AddressOf Me.OnDeleteCustomerWallItemOperationCompleted
            End If
            ' The request is wrapped in a one-element array because the framework maps array
            ' positions to the method's parameters. With Bare style, that single element is the
            ' whole SOAP body.
            Me.InvokeAsync("DeleteCustomerWallItem", New Object() {DeleteCustomerWallItemRequest}, Me.DeleteCustomerWallItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteCustomerWallItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteCustomerWallItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded rather than thrown, so a failed delete shows
                ' up only in the arguments of DeleteCustomerWallItemCompleted.
                RaiseEvent DeleteCustomerWallItemCompleted(Me, New DeleteCustomerWallItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCustomerWall", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCustomerWall(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCustomerWallRequest As GetCustomerWallRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCustomerWallResponse
            Dim results() As Object = Me.Invoke("GetCustomerWall", New Object() {GetCustomerWallRequest})
            ' The wall data returned is whatever XmlSerializer built from the response body. No
            ' further checking happens here before it is handed back.
            Return CType(results(0),GetCustomerWallResponse)
        End Function
        
        Public Overloads Sub GetCustomerWallAsync(ByVal GetCustomerWallRequest As GetCustomerWallRequest)
            Me.GetCustomerWallAsync(GetCustomerWallRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerWallAsync(ByVal GetCustomerWallRequest As GetCustomerWallRequest, ByVal userState As Object)
            ' The handler check happens when the callback runs, not here. A handler attached to
            ' GetCustomerWallCompleted after this call starts, but before it completes, still
            ' receives its result.
            If (Me.GetCustomerWallOperationCompleted Is Nothing) Then
                Me.GetCustomerWallOperationCompleted = AddressOf Me.OnGetCustomerWallOperationCompleted
            End If
            Me.InvokeAsync("GetCustomerWall", New Object() {GetCustomerWallRequest}, Me.GetCustomerWallOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerWallOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerWallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerWallCompleted(Me, New GetCustomerWallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal UpdateItemRequest As UpdateItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> UpdateItemResponse
            ' The request travels exactly as the caller filled it in. Nothing here copies,
            ' validates or defaults its fields before serialization.
            Dim results() As Object = Me.Invoke("UpdateItem", New Object() {UpdateItemRequest})
            Return CType(results(0),UpdateItemResponse)
        End Function
        
        Public Overloads Sub UpdateItemAsync(ByVal UpdateItemRequest As UpdateItemRequest)
            Me.UpdateItemAsync(UpdateItemRequest, Nothing)
        End Sub
        
        Public Overloads Sub UpdateItemAsync(ByVal UpdateItemRequest As UpdateItemRequest, ByVal userState As Object)
            ' This check and assignment take no lock. Two threads starting the first call together
            ' may each build a delegate, but both point at the same handler, so either one serves.
            If (Me.UpdateItemOperationCompleted Is Nothing) Then
                Me.UpdateItemOperationCompleted = AddressOf Me.OnUpdateItemOperationCompleted
            End If
            Me.InvokeAsync("UpdateItem", New Object() {UpdateItemRequest}, Me.UpdateItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UpdateItemCompleted receives this proxy as sender, so a handler shared by
                ' several proxies can tell which one finished.
                RaiseEvent UpdateItemCompleted(Me, New UpdateItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateItemRequest As CreateItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateItemResponse
            ' Each call sends a separate request and nothing here deduplicates them. A retry after
            ' a timeout therefore resends the full request.
            Dim results() As Object = Me.Invoke("CreateItem", New Object() {CreateItemRequest})
            Return CType(results(0),CreateItemResponse)
        End Function
        
        Public Overloads Sub CreateItemAsync(ByVal CreateItemRequest As CreateItemRequest)
            Me.CreateItemAsync(CreateItemRequest, Nothing)
        End Sub
        
        Public Overloads Sub CreateItemAsync(ByVal CreateItemRequest As CreateItemRequest, ByVal userState As Object)
            If (Me.CreateItemOperationCompleted Is Nothing) Then
                Me.CreateItemOperationCompleted = AddressOf Me.OnCreateItemOperationCompleted
            End If
            ' userState is never serialized or sent over the wire. It only comes back in
            ' CreateItemCompleted, so any object, including one tied to local UI, can be used.
            Me.InvokeAsync("CreateItem", New Object() {CreateItemRequest}, Me.CreateItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateItemCompleted(Me, New CreateItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetItemPrice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetItemPrice(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetItemPriceRequest As SetItemPriceRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetItemPriceResponse
            ' The request becomes the body element in the api.solnenia.com namespace named by the
            ' XmlElementAttribute on the parameter. The reply's element in the same namespace is
            ' read back as SetItemPriceResponse.
            Dim results() As Object = Me.Invoke("SetItemPrice", New Object() {SetItemPriceRequest})
            Return CType(results(0),SetItemPriceResponse)
        End Function
        
        Public Overloads Sub SetItemPriceAsync(ByVal SetItemPriceRequest As SetItemPriceRequest)
            Me.SetItemPriceAsync(SetItemPriceRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetItemPriceAsync(ByVal SetItemPriceRequest As SetItemPriceRequest, ByVal userState As Object)
            If (Me.SetItemPriceOperationCompleted Is Nothing) Then
                Me.SetItemPriceOperationCompleted = AddressOf Me.OnSetItemPriceOperationCompleted
            End If
            Me.InvokeAsync("SetItemPrice", New Object() {SetItemPriceRequest}, Me.SetItemPriceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetItemPriceOperationCompleted(ByVal arg As Object)
            ' RaiseEvent with no handler would do nothing anyway. This guard also saves the cast
            ' and the event-argument allocation on every completion nobody listens to.
            If (Not (Me.SetItemPriceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetItemPriceCompleted(Me, New SetItemPriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetItemWarehouse", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetItemWarehouse(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetItemWarehouseRequest As SetItemWarehouseRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetItemWarehouseResponse
            Dim results() As Object = Me.Invoke("SetItemWarehouse", New Object() {SetItemWarehouseRequest})
            Return CType(results(0),SetItemWarehouseResponse)
        End Function
        
        Public Overloads Sub SetItemWarehouseAsync(ByVal SetItemWarehouseRequest As SetItemWarehouseRequest)
            ' The one-argument form suits callers that attach a single handler and never overlap
            ' calls of this operation.
            Me.SetItemWarehouseAsync(SetItemWarehouseRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetItemWarehouseAsync(ByVal SetItemWarehouseRequest As SetItemWarehouseRequest, ByVal userState As Object)
            If (Me.SetItemWarehouseOperationCompleted Is Nothing) Then
                Me.SetItemWarehouseOperationCompleted = AddressOf Me.OnSetItemWarehouseOperationCompleted
            End If
            ' If CancelAsync is called with this userState before the reply, the completion still
            ' arrives, with Cancelled set, instead of disappearing.
            Me.InvokeAsync("SetItemWarehouse", New Object() {SetItemWarehouseRequest}, Me.SetItemWarehouseOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetItemWarehouseOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetItemWarehouseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetItemWarehouseCompleted(Me, New SetItemWarehouseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetItemCountryRegion", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetItemCountryRegion(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetItemCountryRegionRequest As SetItemCountryRegionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetItemCountryRegionResponse
            ' The name string and the cast type below must stay in step with the method. Changing
            ' the return type alone leaves the cast at odds with what the serializer builds and
            ' raises InvalidCastException.
            Dim results() As Object = Me.Invoke("SetItemCountryRegion", New Object() {SetItemCountryRegionRequest})
            Return CType(results(0),SetItemCountryRegionResponse)
        End Function
        
        Public Overloads Sub SetItemCountryRegionAsync(ByVal SetItemCountryRegionRequest As SetItemCountryRegionRequest)
            Me.SetItemCountryRegionAsync(SetItemCountryRegionRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetItemCountryRegionAsync(ByVal SetItemCountryRegionRequest As SetItemCountryRegionRequest, ByVal userState As Object)
            If (Me.SetItemCountryRegionOperationCompleted Is Nothing) Then
                Me.SetItemCountryRegionOperationCompleted = AddressOf Me.OnSetItemCountryRegionOperationCompleted
            End If
            Me.InvokeAsync("SetItemCountryRegion", New Object() {SetItemCountryRegionRequest}, Me.SetItemCountryRegionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetItemCountryRegionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetItemCountryRegionCompletedEvent) Is Nothing) Then
                ' Only the framework invokes this private callback, and always with the completion
                ' arguments for one SetItemCountryRegion call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetItemCountryRegionCompleted(Me, New SetItemCountryRegionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetItemCountryRegion", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetItemCountryRegion(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetItemCountryRegionRequest As GetItemCountryRegionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetItemCountryRegionResponse
            Dim results() As Object = Me.Invoke("GetItemCountryRegion", New Object() {GetItemCountryRegionRequest})
            ' The region data is read back through request and response types of its own, separate
            ' from those SetItemCountryRegion uses.
            Return CType(results(0),GetItemCountryRegionResponse)
        End Function
        
        Public Overloads Sub GetItemCountryRegionAsync(ByVal GetItemCountryRegionRequest As GetItemCountryRegionRequest)
            Me.GetItemCountryRegionAsync(GetItemCountryRegionRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetItemCountryRegionAsync(ByVal GetItemCountryRegionRequest As GetItemCountryRegionRequest, ByVal userState As Object)
            If (Me.GetItemCountryRegionOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the cached delegate keeps the proxy
                ' reachable while any call of this operation is pending.
                Me.GetItemCountryRegionOperationCompleted = AddressOf Me.OnGetItemCountryRegionOperationCompleted
            End If
            Me.InvokeAsync("GetItemCountryRegion", New Object() {GetItemCountryRegionRequest}, Me.GetItemCountryRegionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetItemCountryRegionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetItemCountryRegionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetItemCountryRegionCompleted(Me, New GetItemCountryRegionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetItemImage", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetItemImage(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetItemImageRequest As SetItemImageRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetItemImageResponse
            ' If the request carries image data as a byte array, XmlSerializer writes it as
            ' base64, which grows the message by about a third. The instance's Timeout covers the
            ' whole upload.
            Dim results() As Object = Me.Invoke("SetItemImage", New Object() {SetItemImageRequest})
            Return CType(results(0),SetItemImageResponse)
        End Function
        
        Public Overloads Sub SetItemImageAsync(ByVal SetItemImageRequest As SetItemImageRequest)
            Me.SetItemImageAsync(SetItemImageRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetItemImageAsync(ByVal SetItemImageRequest As SetItemImageRequest, ByVal userState As Object)
            If (Me.SetItemImageOperationCompleted Is Nothing) Then
                ' The same cached delegate is used by every SetItemImageAsync call on this
                ' instance, so its handler must not assume only one upload is in flight.
                Me.SetItemImageOperationCompleted = AddressOf Me.OnSetItemImageOperationCompleted
            End If
            Me.InvokeAsync("SetItemImage", New Object() {SetItemImageRequest}, Me.SetItemImageOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetItemImageOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetItemImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetItemImageCompleted(Me, New SetItemImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateCustomerFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateCustomerFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateCustomerFileRequest As CreateCustomerFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateCustomerFileResponse
            ' The instance's Timeout bounds this blocking call. When it is exceeded, Invoke throws
            ' a WebException instead of returning.
            Dim results() As Object = Me.Invoke("CreateCustomerFile", New Object() {CreateCustomerFileRequest})
            Return CType(results(0),CreateCustomerFileResponse)
        End Function
        
        Public Overloads Sub CreateCustomerFileAsync(ByVal CreateCustomerFileRequest As CreateCustomerFileRequest)
            Me.CreateCustomerFileAsync(CreateCustomerFileRequest, Nothing)
        End Sub
        
        Public Overloads Sub CreateCustomerFileAsync(ByVal CreateCustomerFileRequest As CreateCustomerFileRequest, ByVal userState As Object)
            If (Me.CreateCustomerFileOperationCompleted Is Nothing) Then
                Me.CreateCustomerFileOperationCompleted = AddressOf Me.OnCreateCustomerFileOperationCompleted
            End If
            ' With overlapping CreateCustomerFileAsync calls, replies may complete in any order.
            ' The UserState in each completion is the only thing that ties it back to its request.
            Me.InvokeAsync("CreateCustomerFile", New Object() {CreateCustomerFileRequest}, Me.CreateCustomerFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateCustomerFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateCustomerFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateCustomerFileCompleted(Me, New CreateCustomerFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateCustomerInquiry", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateCustomerInquiry(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateCustomerInquiryRequest As CreateCustomerInquiryRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateCustomerInquiryResponse
            ' A SoapException raised here carries the fault code and detail sent by the service. A
            ' caller can inspect them before deciding how to report a rejected inquiry.
            Dim results() As Object = Me.Invoke("CreateCustomerInquiry", New Object() {CreateCustomerInquiryRequest})
            Return CType(results(0),CreateCustomerInquiryResponse)
        End Function
        
        Public Overloads Sub CreateCustomerInquiryAsync(ByVal CreateCustomerInquiryRequest As CreateCustomerInquiryRequest)
            Me.CreateCustomerInquiryAsync(CreateCustomerInquiryRequest, Nothing)
        End Sub
        
        Public Overloads Sub CreateCustomerInquiryAsync(ByVal CreateCustomerInquiryRequest As CreateCustomerInquiryRequest, ByVal userState As Object)
            If (Me.CreateCustomerInquiryOperationCompleted Is Nothing) Then
                Me.CreateCustomerInquiryOperationCompleted = AddressOf Me.OnCreateCustomerInquiryOperationCompleted
            End If
            Me.InvokeAsync("CreateCustomerInquiry", New Object() {CreateCustomerInquiryRequest}, Me.CreateCustomerInquiryOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateCustomerInquiryOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateCustomerInquiryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run on the context captured when CreateCustomerInquiryAsync was called.
                ' On a UI thread they can touch controls directly.
                RaiseEvent CreateCustomerInquiryCompleted(Me, New CreateCustomerInquiryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCustomerBalances", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCustomerBalances(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCustomerBalancesRequest As GetCustomerBalancesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCustomerBalancesResponse
            ' This is the last of the blocking operations and it follows the same path. The single
            ' request is serialized under the shared header, the thread waits, and the first
            ' result is cast to GetCustomerBalancesResponse.
            Dim results() As Object = Me.Invoke("GetCustomerBalances", New Object() {GetCustomerBalancesRequest})
            Return CType(results(0),GetCustomerBalancesResponse)
        End Function
        
        Public Overloads Sub GetCustomerBalancesAsync(ByVal GetCustomerBalancesRequest As GetCustomerBalancesRequest)
            Me.GetCustomerBalancesAsync(GetCustomerBalancesRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerBalancesAsync(ByVal GetCustomerBalancesRequest As GetCustomerBalancesRequest, ByVal userState As Object)
            If (Me.GetCustomerBalancesOperationCompleted Is Nothing) Then
                Me.GetCustomerBalancesOperationCompleted = AddressOf Me.OnGetCustomerBalancesOperationCompleted
            End If
            ' For example, GetCustomerBalancesAsync(request, 7) starts the call and returns
            ' immediately. Later, GetCustomerBalancesCompleted fires once with UserState 7,
            ' provided a handler is attached by then.
            Me.InvokeAsync("GetCustomerBalances", New Object() {GetCustomerBalancesRequest}, Me.GetCustomerBalancesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerBalancesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerBalancesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The proxy passes itself as sender and copies the four completion values
                ' unchanged. Reading the balances from Results is left to the typed event
                ' arguments and their handlers.
                RaiseEvent GetCustomerBalancesCompleted(Me, New GetCustomerBalancesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
