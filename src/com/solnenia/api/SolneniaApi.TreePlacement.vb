' Client-side SOAP calls for customer, order, tree placement, preference, region, downline, upline
' and event-queue operations, each offered in a synchronous form and an event-based asynchronous
' form. The synchronous method hands its single request object to Invoke under the operation's
' name and casts the first returned element to the matching response type. The two Async overloads
' funnel into one that lazily stores a completion delegate in a per-operation field and then calls
' InvokeAsync. When the call ends, the private completion method wraps the library's
' InvokeCompletedEventArgs in a typed args object and raises that operation's Completed event.
' Every operation attaches the ApiAuthenticationValue member as a SOAP header, so that member and
' any Completed handlers have to be set up before a call starts.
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
        ''' Takes arg as Object because InvokeAsync accepts a SendOrPostCallback, whose one
        ''' parameter is Object. It serves finished UpdateCustomer asynchronous calls the same way
        ''' the completion methods below serve their own operations.
        ''' </summary>
        Private Sub OnUpdateCustomerOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when no handler is attached. In that case no
            ' event args are built and the outcome, including any error, is dropped, so subscribe
            ' before starting the async call.
            If (Not (Me.UpdateCustomerCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always hands its completion callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on whole as the Object array of return values, the same shape
                ' Invoke returns on the synchronous path. Me is the sender, so a handler shared by
                ' several proxy instances can tell which one finished.
                RaiseEvent UpdateCustomerCompleted(Me, New UpdateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Each call sends the value of the member named ApiAuthenticationValue as a SOAP header.
        ''' That member has to be set before calling, and this string has to keep matching its name.
        ''' With Literal use and Bare style, the request object itself becomes the body element,
        ''' with no wrapper element for the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateOrder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateOrder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal UpdateOrderRequest As UpdateOrderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> UpdateOrderResponse
            ' The string must equal this method's own name. Invoke looks up the SOAP metadata by
            ' that name, so renaming the method without changing the string makes every call fail.
            Dim results() As Object = Me.Invoke("UpdateOrder", New Object() {UpdateOrderRequest})
            ' Bare style yields a single body element, so the result array holds exactly one item.
            ' A SOAP fault surfaces as a SoapException thrown from Invoke, so this cast is reached
            ' only on a normal response.
            Return CType(results(0),UpdateOrderResponse)
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument form, so the setup of the callback delegate lives in one
        ''' place for this operation.
        ''' </summary>
        Public Overloads Sub UpdateOrderAsync(ByVal UpdateOrderRequest As UpdateOrderRequest)
            ' Passing Nothing as userState means two overlapping calls through this overload on
            ' the same instance collide, and the second is refused while the first is still
            ' pending. For concurrent calls, use the two-argument overload with a distinct state
            ' object for each; the same object also picks the call for CancelAsync.
            Me.UpdateOrderAsync(UpdateOrderRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is never serialized or sent to the service. It only travels to the completion
        ''' method and comes back out as UserState on the event args.
        ''' </summary>
        Public Overloads Sub UpdateOrderAsync(ByVal UpdateOrderRequest As UpdateOrderRequest, ByVal userState As Object)
            ' The callback delegate is built on the first async call and then reused by every
            ' later UpdateOrder async call on this instance.
            If (Me.UpdateOrderOperationCompleted Is Nothing) Then
                ' The delegate is stored rather than rebuilt on each call. Every UpdateOrder
                ' completion on this instance therefore routes through the same method, and an
                ' instance that never uses an Async method never creates it.
                Me.UpdateOrderOperationCompleted = AddressOf Me.OnUpdateOrderOperationCompleted
            End If
            ' InvokeAsync captures the synchronization context of the calling thread. When the
            ' call starts on a Windows Forms UI thread, the completion callback and the
            ' UpdateOrderCompleted event run back on that thread, so handlers may touch controls
            ' directly.
            Me.InvokeAsync("UpdateOrder", New Object() {UpdateOrderRequest}, Me.UpdateOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished UpdateOrder async call, whether it succeeded, failed or was
        ''' cancelled. A failure is carried inside the args and is not thrown from here.
        ''' </summary>
        Private Sub OnUpdateOrderOperationCompleted(ByVal arg As Object)
            ' With no handler on UpdateOrderCompleted the response or failure is discarded
            ' silently. A failed async update goes unnoticed unless someone subscribed before the
            ' call was started.
            If (Not (Me.UpdateOrderCompletedEvent) Is Nothing) Then
                ' The cast narrows the Object that InvokeAsync delivered. The typed args then get
                ' the four parts individually rather than the library object itself.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged. Results carries the
                ' response only when Error is Nothing and Cancelled is False, so a handler has to
                ' check those two first.
                RaiseEvent UpdateOrderCompleted(Me, New UpdateOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Under Bare style the parameter name is used as the body element name, because the
        ''' XmlElement attribute gives no ElementName. Renaming the parameter therefore changes the
        ''' XML sent to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/ChangeOrderStatusBatch", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function ChangeOrderStatusBatch(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal ChangeOrderStatusBatchRequest As ChangeOrderStatusBatchRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ChangeOrderStatusBatchResponse
            ' This blocks the calling thread until the service answers or the Timeout property
            ' elapses, in which case a WebException is thrown. On the UI thread the form stops
            ' responding meanwhile, so the Async overload fits better there.
            Dim results() As Object = Me.Invoke("ChangeOrderStatusBatch", New Object() {ChangeOrderStatusBatchRequest})
            ' If results(0) is Nothing, CType yields Nothing rather than throwing. A caller should
            ' therefore check the returned response before reading its members.
            Return CType(results(0),ChangeOrderStatusBatchResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so UserState in the event args is Nothing as well. A
        ''' handler then cannot tell one finished batch from another by that value.
        ''' </summary>
        Public Overloads Sub ChangeOrderStatusBatchAsync(ByVal ChangeOrderStatusBatchRequest As ChangeOrderStatusBatchRequest)
            Me.ChangeOrderStatusBatchAsync(ChangeOrderStatusBatchRequest, Nothing)
        End Sub
        
        Public Overloads Sub ChangeOrderStatusBatchAsync(ByVal ChangeOrderStatusBatchRequest As ChangeOrderStatusBatchRequest, ByVal userState As Object)
            ' Each operation keeps its own callback field and its own Completed event, so
            ' completions of different operations never reach each other's handlers.
            If (Me.ChangeOrderStatusBatchOperationCompleted Is Nothing) Then
                ' Built once per instance and then reused. This is the same lazy pattern every
                ' other operation in this class follows.
                Me.ChangeOrderStatusBatchOperationCompleted = AddressOf Me.OnChangeOrderStatusBatchOperationCompleted
            End If
            ' The request array holds exactly one element, matching the single Bare parameter of
            ' the synchronous method. The name string has to be ChangeOrderStatusBatch so the
            ' async path finds the same SOAP metadata as the synchronous one.
            Me.InvokeAsync("ChangeOrderStatusBatch", New Object() {ChangeOrderStatusBatchRequest}, Me.ChangeOrderStatusBatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangeOrderStatusBatchOperationCompleted(ByVal arg As Object)
            ' The event field is read only at completion time. A handler attached after the call
            ' started but before it ended still receives the result.
            If (Not (Me.ChangeOrderStatusBatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args get the library's Results array unchanged, so the response a
                ' handler reads is the object deserialized from the reply.
                RaiseEvent ChangeOrderStatusBatchCompleted(Me, New ChangeOrderStatusBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first attribute argument is the SOAPAction value sent with the HTTP request.
        ''' Together with the name passed to Invoke, it identifies MergeCustomer to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/MergeCustomer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function MergeCustomer(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal MergeCustomerRequest As MergeCustomerRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> MergeCustomerResponse
            ' Serializing the request, adding the header, posting to the proxy's Url and
            ' deserializing the reply all happen inside Invoke. Nothing goes over the network
            ' before this line runs.
            Dim results() As Object = Me.Invoke("MergeCustomer", New Object() {MergeCustomerRequest})
            Return CType(results(0),MergeCustomerResponse)
        End Function
        
        ''' <summary>
        ''' Equivalent to calling the two-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub MergeCustomerAsync(ByVal MergeCustomerRequest As MergeCustomerRequest)
            Me.MergeCustomerAsync(MergeCustomerRequest, Nothing)
        End Sub
        
        Public Overloads Sub MergeCustomerAsync(ByVal MergeCustomerRequest As MergeCustomerRequest, ByVal userState As Object)
            If (Me.MergeCustomerOperationCompleted Is Nothing) Then
                ' Assigned only while the field is still Nothing. After the first async
                ' MergeCustomer call, later calls reuse this delegate.
                Me.MergeCustomerOperationCompleted = AddressOf Me.OnMergeCustomerOperationCompleted
            End If
            ' Returns at once, before any reply. The outcome of the merge is reported only through
            ' MergeCustomerCompleted.
            Me.InvokeAsync("MergeCustomer", New Object() {MergeCustomerRequest}, Me.MergeCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnMergeCustomerOperationCompleted(ByVal arg As Object)
            ' Skips building event args entirely when no handler is attached, so nothing is
            ' allocated for unobserved completions.
            If (Not (Me.MergeCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled comes from the library and is passed through. When it is True, the
                ' handler should not expect a response in Results.
                RaiseEvent MergeCustomerCompleted(Me, New MergeCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both the parameter and the return value carry XmlElement with the same namespace. The
        ''' request and response body elements are therefore both qualified by that namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/PlaceEnrollerNode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function PlaceEnrollerNode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal PlaceEnrollerNodeRequest As PlaceEnrollerNodeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> PlaceEnrollerNodeResponse
            ' Each placement is a separate request. Placing one node in several trees takes one
            ' call per tree, and nothing here undoes an earlier successful call when a later one
            ' throws.
            Dim results() As Object = Me.Invoke("PlaceEnrollerNode", New Object() {PlaceEnrollerNodeRequest})
            ' This method does no check on the response. The caller has to inspect the returned
            ' object to learn how the placement turned out.
            Return CType(results(0),PlaceEnrollerNodeResponse)
        End Function
        
        Public Overloads Sub PlaceEnrollerNodeAsync(ByVal PlaceEnrollerNodeRequest As PlaceEnrollerNodeRequest)
            ' With Nothing as userState, a handler has no per-call value to match the completion
            ' to the node it placed.
            Me.PlaceEnrollerNodeAsync(PlaceEnrollerNodeRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Callers that start several placements at once can pass a distinct userState for each and
        ''' compare it in the handler.
        ''' </summary>
        Public Overloads Sub PlaceEnrollerNodeAsync(ByVal PlaceEnrollerNodeRequest As PlaceEnrollerNodeRequest, ByVal userState As Object)
            If (Me.PlaceEnrollerNodeOperationCompleted Is Nothing) Then
                ' The stored delegate points at OnPlaceEnrollerNodeOperationCompleted. That method
                ' is the only place where completions of this operation become events.
                Me.PlaceEnrollerNodeOperationCompleted = AddressOf Me.OnPlaceEnrollerNodeOperationCompleted
            End If
            ' Completion arrives through OnPlaceEnrollerNodeOperationCompleted only. Without a
            ' PlaceEnrollerNodeCompleted subscriber, a failed placement started this way is never
            ' reported.
            Me.InvokeAsync("PlaceEnrollerNode", New Object() {PlaceEnrollerNodeRequest}, Me.PlaceEnrollerNodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaceEnrollerNodeOperationCompleted(ByVal arg As Object)
            ' The check and the raise are both done only here, once per finished async call.
            If (Not (Me.PlaceEnrollerNodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy instance, not the request object. A handler needing the
                ' request has to keep it itself, for example as userState.
                RaiseEvent PlaceEnrollerNodeCompleted(Me, New PlaceEnrollerNodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same header and Literal, Bare binding as the other placement calls. Only the SOAPAction
        ''' value and the request and response types differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/PlaceStackNode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function PlaceStackNode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal PlaceStackNodeRequest As PlaceStackNodeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> PlaceStackNodeResponse
            ' The operation name passed here must match this method's name, as Invoke looks up the
            ' attribute metadata by it.
            Dim results() As Object = Me.Invoke("PlaceStackNode", New Object() {PlaceStackNodeRequest})
            ' Returns whatever the reply deserialized into. Any error reported by the service as a
            ' SOAP fault has already been thrown as SoapException by Invoke.
            Return CType(results(0),PlaceStackNodeResponse)
        End Function
        
        Public Overloads Sub PlaceStackNodeAsync(ByVal PlaceStackNodeRequest As PlaceStackNodeRequest)
            ' Forwards with Nothing as userState.
            Me.PlaceStackNodeAsync(PlaceStackNodeRequest, Nothing)
        End Sub
        
        Public Overloads Sub PlaceStackNodeAsync(ByVal PlaceStackNodeRequest As PlaceStackNodeRequest, ByVal userState As Object)
            If (Me.PlaceStackNodeOperationCompleted Is Nothing) Then
                ' Lazily created so that only instances using PlaceStackNodeAsync hold this
                ' delegate.
                Me.PlaceStackNodeOperationCompleted = AddressOf Me.OnPlaceStackNodeOperationCompleted
            End If
            ' The single-element array mirrors the synchronous call. The call returns immediately,
            ' and completion comes later through the stored delegate.
            Me.InvokeAsync("PlaceStackNode", New Object() {PlaceStackNodeRequest}, Me.PlaceStackNodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaceStackNodeOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the PlaceStackNode result is dropped here without
            ' raising anything.
            If (Not (Me.PlaceStackNodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied straight from the library
                ' args into the typed args.
                RaiseEvent PlaceStackNodeCompleted(Me, New PlaceStackNodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapHeader attribute names the member holding the header value. Each call reads that
        ''' member at send time, so changing it between calls affects later calls only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/PlaceUniLevelNode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function PlaceUniLevelNode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal PlaceUniLevelNodeRequest As PlaceUniLevelNodeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> PlaceUniLevelNodeResponse
            ' Blocks the calling thread until the reply arrives or the call times out.
            Dim results() As Object = Me.Invoke("PlaceUniLevelNode", New Object() {PlaceUniLevelNodeRequest})
            Return CType(results(0),PlaceUniLevelNodeResponse)
        End Function
        
        ''' <summary>
        ''' Single-argument form that supplies Nothing for userState.
        ''' </summary>
        Public Overloads Sub PlaceUniLevelNodeAsync(ByVal PlaceUniLevelNodeRequest As PlaceUniLevelNodeRequest)
            Me.PlaceUniLevelNodeAsync(PlaceUniLevelNodeRequest, Nothing)
        End Sub
        
        Public Overloads Sub PlaceUniLevelNodeAsync(ByVal PlaceUniLevelNodeRequest As PlaceUniLevelNodeRequest, ByVal userState As Object)
            If (Me.PlaceUniLevelNodeOperationCompleted Is Nothing) Then
                ' From here on, every PlaceUniLevelNodeAsync call on this instance reuses this
                ' delegate.
                Me.PlaceUniLevelNodeOperationCompleted = AddressOf Me.OnPlaceUniLevelNodeOperationCompleted
            End If
            ' The userState given here is handed back unchanged in the event args, which lets one
            ' handler tell apart several placements that are still pending.
            Me.InvokeAsync("PlaceUniLevelNode", New Object() {PlaceUniLevelNodeRequest}, Me.PlaceUniLevelNodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaceUniLevelNodeOperationCompleted(ByVal arg As Object)
            ' The handler check is made on the thread the callback runs on, at the moment the call
            ' finishes.
            If (Not (Me.PlaceUniLevelNodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler should check Error and Cancelled in these args before using the
                ' response.
                RaiseEvent PlaceUniLevelNodeCompleted(Me, New PlaceUniLevelNodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction value and the operation name both identify PlaceBinaryNode. The
        ''' XmlElement namespace decides the XML namespace of the body elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/PlaceBinaryNode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function PlaceBinaryNode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal PlaceBinaryNodeRequest As PlaceBinaryNodeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> PlaceBinaryNodeResponse
            ' Sends one request per call, and Invoke does not retry it on failure.
            Dim results() As Object = Me.Invoke("PlaceBinaryNode", New Object() {PlaceBinaryNodeRequest})
            ' When results(0) is Nothing, this returns Nothing instead of throwing.
            Return CType(results(0),PlaceBinaryNodeResponse)
        End Function
        
        Public Overloads Sub PlaceBinaryNodeAsync(ByVal PlaceBinaryNodeRequest As PlaceBinaryNodeRequest)
            ' Nothing as userState means UserState in PlaceBinaryNodeCompleted is Nothing too.
            Me.PlaceBinaryNodeAsync(PlaceBinaryNodeRequest, Nothing)
        End Sub
        
        Public Overloads Sub PlaceBinaryNodeAsync(ByVal PlaceBinaryNodeRequest As PlaceBinaryNodeRequest, ByVal userState As Object)
            If (Me.PlaceBinaryNodeOperationCompleted Is Nothing) Then
                ' Created on first use and then shared by all later async placements of this kind
                ' on the instance.
                Me.PlaceBinaryNodeOperationCompleted = AddressOf Me.OnPlaceBinaryNodeOperationCompleted
            End If
            ' Returns before the placement is done. Any outcome, including a service fault,
            ' arrives only through the event.
            Me.InvokeAsync("PlaceBinaryNode", New Object() {PlaceBinaryNodeRequest}, Me.PlaceBinaryNodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaceBinaryNodeOperationCompleted(ByVal arg As Object)
            ' No handler attached means no args object is built and nothing is raised for this
            ' completion.
            If (Not (Me.PlaceBinaryNodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed is Me, so one handler can serve several proxy instances.
                RaiseEvent PlaceBinaryNodeCompleted(Me, New PlaceBinaryNodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The binding matches SetBinaryPreference, so the same header member authenticates both
        ''' the read and the write.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetBinaryPreference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetBinaryPreference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetBinaryPreferenceRequest As GetBinaryPreferenceRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetBinaryPreferenceResponse
            ' Reading the preference and later setting it are two independent requests. The value
            ' may change on the service between them, so a read-then-set pair is not atomic.
            Dim results() As Object = Me.Invoke("GetBinaryPreference", New Object() {GetBinaryPreferenceRequest})
            ' The returned response holds the preference value as the service reported it at the
            ' time of this call.
            Return CType(results(0),GetBinaryPreferenceResponse)
        End Function
        
        Public Overloads Sub GetBinaryPreferenceAsync(ByVal GetBinaryPreferenceRequest As GetBinaryPreferenceRequest)
            ' Forwards with Nothing, so this read cannot be told apart from others by UserState.
            Me.GetBinaryPreferenceAsync(GetBinaryPreferenceRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetBinaryPreferenceAsync(ByVal GetBinaryPreferenceRequest As GetBinaryPreferenceRequest, ByVal userState As Object)
            If (Me.GetBinaryPreferenceOperationCompleted Is Nothing) Then
                ' Assigned lazily, as for every operation, and kept for the lifetime of the
                ' instance.
                Me.GetBinaryPreferenceOperationCompleted = AddressOf Me.OnGetBinaryPreferenceOperationCompleted
            End If
            ' The result of the read is delivered later through GetBinaryPreferenceCompleted, not
            ' returned here.
            Me.InvokeAsync("GetBinaryPreference", New Object() {GetBinaryPreferenceRequest}, Me.GetBinaryPreferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBinaryPreferenceOperationCompleted(ByVal arg As Object)
            ' The event field is read only now, so a handler attached while the call was pending
            ' still fires.
            If (Not (Me.GetBinaryPreferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error in these args carries any exception from the call, such as a SOAP fault,
                ' instead of it being thrown.
                RaiseEvent GetBinaryPreferenceCompleted(Me, New GetBinaryPreferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same SOAPAction namespace prefix and binding as the read, differing only in the
        ''' action name and types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetBinaryPreference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetBinaryPreference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetBinaryPreferenceRequest As SetBinaryPreferenceRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetBinaryPreferenceResponse
            ' A SoapException here means the preference was not confirmed. Read it again before
            ' assuming either the old or the new value.
            Dim results() As Object = Me.Invoke("SetBinaryPreference", New Object() {SetBinaryPreferenceRequest})
            ' Reaching this line means the reply was deserialized. Whether the preference actually
            ' changed has to be read from the response.
            Return CType(results(0),SetBinaryPreferenceResponse)
        End Function
        
        Public Overloads Sub SetBinaryPreferenceAsync(ByVal SetBinaryPreferenceRequest As SetBinaryPreferenceRequest)
            ' With Nothing as userState, overlapping writes cannot be matched to their completions
            ' by that value.
            Me.SetBinaryPreferenceAsync(SetBinaryPreferenceRequest, Nothing)
        End Sub
        
        Public Overloads Sub SetBinaryPreferenceAsync(ByVal SetBinaryPreferenceRequest As SetBinaryPreferenceRequest, ByVal userState As Object)
            If (Me.SetBinaryPreferenceOperationCompleted Is Nothing) Then
                ' The stored delegate points at OnSetBinaryPreferenceOperationCompleted, which
                ' raises the event.
                Me.SetBinaryPreferenceOperationCompleted = AddressOf Me.OnSetBinaryPreferenceOperationCompleted
            End If
            ' The request object is serialized once the call has been started and is sent in the
            ' background, so the caller continues at once.
            Me.InvokeAsync("SetBinaryPreference", New Object() {SetBinaryPreferenceRequest}, Me.SetBinaryPreferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetBinaryPreferenceOperationCompleted(ByVal arg As Object)
            ' No handler, no event: an async write outcome that nobody listens for is not surfaced
            ' anywhere else.
            If (Not (Me.SetBinaryPreferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives Error and Cancelled as reported by the library, without any
                ' translation.
                RaiseEvent SetBinaryPreferenceCompleted(Me, New SetBinaryPreferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Bare style means the request object itself is the SOAP body element, in the given
        ''' namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/PlaceMatrixNode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function PlaceMatrixNode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal PlaceMatrixNodeRequest As PlaceMatrixNodeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> PlaceMatrixNodeResponse
            ' The operation name must match PlaceMatrixNode for the metadata lookup inside Invoke.
            Dim results() As Object = Me.Invoke("PlaceMatrixNode", New Object() {PlaceMatrixNodeRequest})
            ' The response is returned as deserialized, with no check of its content here.
            Return CType(results(0),PlaceMatrixNodeResponse)
        End Function
        
        Public Overloads Sub PlaceMatrixNodeAsync(ByVal PlaceMatrixNodeRequest As PlaceMatrixNodeRequest)
            ' Forwards with Nothing as userState.
            Me.PlaceMatrixNodeAsync(PlaceMatrixNodeRequest, Nothing)
        End Sub
        
        Public Overloads Sub PlaceMatrixNodeAsync(ByVal PlaceMatrixNodeRequest As PlaceMatrixNodeRequest, ByVal userState As Object)
            If (Me.PlaceMatrixNodeOperationCompleted Is Nothing) Then
                ' Created once, reused for every later PlaceMatrixNodeAsync on this instance.
                Me.PlaceMatrixNodeOperationCompleted = AddressOf Me.OnPlaceMatrixNodeOperationCompleted
            End If
            ' The request goes out in the background. The result is reported only by
            ' PlaceMatrixNodeCompleted.
            Me.InvokeAsync("PlaceMatrixNode", New Object() {PlaceMatrixNodeRequest}, Me.PlaceMatrixNodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaceMatrixNodeOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the completion is dropped at this point.
            If (Not (Me.PlaceMatrixNodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded whole, and the typed args decide how to expose the response
                ' from it.
                RaiseEvent PlaceMatrixNodeCompleted(Me, New PlaceMatrixNodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same header and binding as every other operation in the class. The header member has to
        ''' be set even for this lookup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCountryRegions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCountryRegions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCountryRegionsRequest As GetCountryRegionsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCountryRegionsResponse
            ' One request per call, so repeating the lookup means another round trip to the
            ' service.
            Dim results() As Object = Me.Invoke("GetCountryRegions", New Object() {GetCountryRegionsRequest})
            ' CType returns Nothing if results(0) is Nothing, so check the response before use.
            Return CType(results(0),GetCountryRegionsResponse)
        End Function
        
        Public Overloads Sub GetCountryRegionsAsync(ByVal GetCountryRegionsRequest As GetCountryRegionsRequest)
            ' Nothing for userState, so the completion carries Nothing as UserState.
            Me.GetCountryRegionsAsync(GetCountryRegionsRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetCountryRegionsAsync(ByVal GetCountryRegionsRequest As GetCountryRegionsRequest, ByVal userState As Object)
            If (Me.GetCountryRegionsOperationCompleted Is Nothing) Then
                ' Built lazily and stored, like the other per-operation completion delegates.
                Me.GetCountryRegionsOperationCompleted = AddressOf Me.OnGetCountryRegionsOperationCompleted
            End If
            ' Returns immediately, and the regions arrive through GetCountryRegionsCompleted.
            Me.InvokeAsync("GetCountryRegions", New Object() {GetCountryRegionsRequest}, Me.GetCountryRegionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCountryRegionsOperationCompleted(ByVal arg As Object)
            ' Handler presence is checked only when the call finishes.
            If (Not (Me.GetCountryRegionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the library's four values without changing them.
                RaiseEvent GetCountryRegionsCompleted(Me, New GetCountryRegionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action name is the last part of the SOAPAction value and matches the Invoke name
        ''' below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetDownline", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetDownline(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetDownlineRequest As GetDownlineRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetDownlineResponse
            ' The whole response body is read and deserialized in memory before this returns, so a
            ' large downline is held at once.
            Dim results() As Object = Me.Invoke("GetDownline", New Object() {GetDownlineRequest})
            ' The whole response object is returned at once, not in pages or as a stream.
            Return CType(results(0),GetDownlineResponse)
        End Function
        
        Public Overloads Sub GetDownlineAsync(ByVal GetDownlineRequest As GetDownlineRequest)
            ' Forwards with Nothing as userState.
            Me.GetDownlineAsync(GetDownlineRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetDownlineAsync(ByVal GetDownlineRequest As GetDownlineRequest, ByVal userState As Object)
            If (Me.GetDownlineOperationCompleted Is Nothing) Then
                ' Stored once and reused by later GetDownlineAsync calls on this instance.
                Me.GetDownlineOperationCompleted = AddressOf Me.OnGetDownlineOperationCompleted
            End If
            ' Deserialization of the reply also happens off the calling thread, before the
            ' completion callback runs.
            Me.InvokeAsync("GetDownline", New Object() {GetDownlineRequest}, Me.GetDownlineOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDownlineOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached, and the downline data is then
            ' discarded.
            If (Not (Me.GetDownlineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error and Cancelled before using the result held in Results.
                RaiseEvent GetDownlineCompleted(Me, New GetDownlineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Header and binding are identical to GetDownline; only the action name and types differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetUpline", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetUpline(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetUplineRequest As GetUplineRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetUplineResponse
            ' Like every synchronous call here, this runs on the caller's thread and can throw
            ' WebException on network failure or timeout, besides SoapException on a service
            ' fault.
            Dim results() As Object = Me.Invoke("GetUpline", New Object() {GetUplineRequest})
            ' Returns the deserialized reply, or Nothing if results(0) is Nothing.
            Return CType(results(0),GetUplineResponse)
        End Function
        
        Public Overloads Sub GetUplineAsync(ByVal GetUplineRequest As GetUplineRequest)
            ' Single-argument form, passing Nothing as userState.
            Me.GetUplineAsync(GetUplineRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetUplineAsync(ByVal GetUplineRequest As GetUplineRequest, ByVal userState As Object)
            If (Me.GetUplineOperationCompleted Is Nothing) Then
                ' Lazily created and kept for later GetUplineAsync calls on this instance.
                Me.GetUplineOperationCompleted = AddressOf Me.OnGetUplineOperationCompleted
            End If
            ' Returns at once, and the result comes only through GetUplineCompleted.
            Me.InvokeAsync("GetUpline", New Object() {GetUplineRequest}, Me.GetUplineOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUplineOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached when the call completes.
            If (Not (Me.GetUplineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy, and UserState is whatever was passed to the
                ' two-argument overload.
                RaiseEvent GetUplineCompleted(Me, New GetUplineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter name DequeuCustomerEventsRequest, as written, becomes the body element
        ''' name under Bare style. Renaming it changes the XML sent, even though the request type
        ''' stays the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DequeueCustomerEvents", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DequeueCustomerEvents(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal DequeuCustomerEventsRequest As DequeueCustomerEventsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> DequeueCustomerEventsResponse
            ' The single-element array carries the request as the only body element.
            Dim results() As Object = Me.Invoke("DequeueCustomerEvents", New Object() {DequeuCustomerEventsRequest})
            ' The response holds whatever the service returned for this call. A second call is a
            ' separate request with its own response.
            Return CType(results(0),DequeueCustomerEventsResponse)
        End Function
        
        Public Overloads Sub DequeueCustomerEventsAsync(ByVal DequeuCustomerEventsRequest As DequeueCustomerEventsRequest)
            ' Forwards with Nothing, so concurrent dequeues cannot be matched to completions by
            ' UserState.
            Me.DequeueCustomerEventsAsync(DequeuCustomerEventsRequest, Nothing)
        End Sub
        
        Public Overloads Sub DequeueCustomerEventsAsync(ByVal DequeuCustomerEventsRequest As DequeueCustomerEventsRequest, ByVal userState As Object)
            If (Me.DequeueCustomerEventsOperationCompleted Is Nothing) Then
                ' Assigned on the first async call and shared by all later ones on this instance.
                Me.DequeueCustomerEventsOperationCompleted = AddressOf Me.OnDequeueCustomerEventsOperationCompleted
            End If
            ' The returned events reach the caller only through DequeueCustomerEventsCompleted,
            ' not through this method.
            Me.InvokeAsync("DequeueCustomerEvents", New Object() {DequeuCustomerEventsRequest}, Me.DequeueCustomerEventsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDequeueCustomerEventsOperationCompleted(ByVal arg As Object)
            ' If no handler is attached when this call completes, the response is dropped here and
            ' its events reach no caller.
            If (Not (Me.DequeueCustomerEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set instead of Results when the call failed. A handler should check it
                ' before reading any events.
                RaiseEvent DequeueCustomerEventsCompleted(Me, New DequeueCustomerEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
