' Implements a SOAP client for a remote service that handles leads, calendar items, emails and
' email templates, plus several data types that the XML serializer maps to and from the service's
' namespace. Each operation has a blocking form and a pair of async overloads. The blocking form
' hands its single request object to the base class Invoke and casts the first element of the
' result to the response type. The async forms pass the same request to InvokeAsync along with a
' completion callback that is created once and then cached. That callback turns the base class's
' InvokeCompletedEventArgs into an operation-specific args object and raises the matching
' Completed event only if there is a subscriber. Each operation sends the ApiAuthentication header
' taken from the ApiAuthenticationValue member at call time, so callers set that member before
' invoking.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    Partial Public Class SolneniaApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback given to InvokeAsync for the customer-leads call. It reads the
        ''' event's backing field first, so no args object is built when nothing is subscribed.
        ''' </summary>
        Private Sub OnGetCustomerLeadsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerLeadsCompletedEvent) Is Nothing) Then
                ' The base class delivers its completion data as Object, so this cast is what
                ' exposes Results, Error, Cancelled and UserState to the typed args below.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded, not thrown here, so a failed or cancelled
                ' call still raises the event and subscribers must inspect those values before
                ' using the result.
                RaiseEvent GetCustomerLeadsCompleted(Me, New GetCustomerLeadsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapHeader attribute makes the proxy write the object held by the
        ''' ApiAuthenticationValue member as a header on this request. Literal use with Bare
        ''' parameters puts the request object itself in the body instead of wrapping it in an
        ''' element named after the method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateCustomerLead", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateCustomerLead(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal UpdateCustomerLeadRequest As UpdateCustomerLeadRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> UpdateCustomerLeadResponse
            ' Invoke serializes the one-element argument array, sends it, and returns the
            ' deserialized response parts. It throws if the service answers with a SOAP fault or
            ' the transport fails, so no Nothing response stands in for an error.
            Dim results() As Object = Me.Invoke("UpdateCustomerLead", New Object() {UpdateCustomerLeadRequest})
            ' With Bare style the response body holds a single element, so index 0 is the whole
            ' response. A Nothing element casts to Nothing rather than failing.
            Return CType(results(0),UpdateCustomerLeadResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state, so completions started through this overload cannot
        ''' be told apart by their UserState.
        ''' </summary>
        Public Overloads Sub UpdateCustomerLeadAsync(ByVal UpdateCustomerLeadRequest As UpdateCustomerLeadRequest)
            Me.UpdateCustomerLeadAsync(UpdateCustomerLeadRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback delegate is created on the first async update and stored in the field.
        ''' Later calls on this proxy reuse that one delegate instead of making a new one each time.
        ''' </summary>
        Public Overloads Sub UpdateCustomerLeadAsync(ByVal UpdateCustomerLeadRequest As UpdateCustomerLeadRequest, ByVal userState As Object)
            If (Me.UpdateCustomerLeadOperationCompleted Is Nothing) Then
                Me.UpdateCustomerLeadOperationCompleted = AddressOf Me.OnUpdateCustomerLeadOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback later runs through the async operation
            ' captured on the calling thread, so when called from a UI thread the Completed event
            ' is raised back on that thread.
            Me.InvokeAsync("UpdateCustomerLead", New Object() {UpdateCustomerLeadRequest}, Me.UpdateCustomerLeadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as every completion handler here: an event with no subscribers is skipped,
        ''' and otherwise the four completion values are copied into the typed args.
        ''' </summary>
        Private Sub OnUpdateCustomerLeadOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCustomerLeadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateCustomerLeadCompleted(Me, New UpdateCustomerLeadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string in this attribute is sent as the request's SOAPAction and must match
        ''' what the service expects for this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateCalendarItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateCalendarItem(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreateCalendarItemRequest As CreateCalendarItemRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreateCalendarItemResponse
            ' The name passed to Invoke is how the base class finds this method's SOAP attributes,
            ' so it has to match the method's own name or the call fails before anything is sent.
            Dim results() As Object = Me.Invoke("CreateCalendarItem", New Object() {CreateCalendarItemRequest})
            ' If the response deserializes to some other type, this cast throws
            ' InvalidCastException instead of returning a partial result.
            Return CType(results(0),CreateCalendarItemResponse)
        End Function
        
        Public Overloads Sub CreateCalendarItemAsync(ByVal CreateCalendarItemRequest As CreateCalendarItemRequest)
            ' Equivalent to calling the two-argument overload with no state. Cancellation and
            ' completion matching then rely on that Nothing state.
            Me.CreateCalendarItemAsync(CreateCalendarItemRequest, Nothing)
        End Sub
        
        Public Overloads Sub CreateCalendarItemAsync(ByVal CreateCalendarItemRequest As CreateCalendarItemRequest, ByVal userState As Object)
            ' The Is Nothing test runs on every call, but it only assigns once per proxy instance,
            ' so the field keeps one stable delegate for the life of the proxy.
            If (Me.CreateCalendarItemOperationCompleted Is Nothing) Then
                Me.CreateCalendarItemOperationCompleted = AddressOf Me.OnCreateCalendarItemOperationCompleted
            End If
            ' The request object is captured in the argument array now but is serialized later on
            ' the worker. Changing its properties before the send starts can therefore change what
            ' is sent.
            Me.InvokeAsync("CreateCalendarItem", New Object() {CreateCalendarItemRequest}, Me.CreateCalendarItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateCalendarItemOperationCompleted(ByVal arg As Object)
            ' VB raises no event when the backing field is Nothing anyway; testing it first also
            ' avoids the cast and allocation below.
            If (Not (Me.CreateCalendarItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateCalendarItemCompleted(Me, New CreateCalendarItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like every operation here, this reads the header member at the moment of the call, so
        ''' assigning a different ApiAuthentication between calls changes the credentials sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateCalendarItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateCalendarItem(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal UpdateCalendarItemRequest As UpdateCalendarItemRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> UpdateCalendarItemResponse
            ' Synchronous: the calling thread blocks until the response arrives or the proxy's
            ' timeout expires.
            Dim results() As Object = Me.Invoke("UpdateCalendarItem", New Object() {UpdateCalendarItemRequest})
            Return CType(results(0),UpdateCalendarItemResponse)
        End Function
        
        Public Overloads Sub UpdateCalendarItemAsync(ByVal UpdateCalendarItemRequest As UpdateCalendarItemRequest)
            Me.UpdateCalendarItemAsync(UpdateCalendarItemRequest, Nothing)
        End Sub
        
        Public Overloads Sub UpdateCalendarItemAsync(ByVal UpdateCalendarItemRequest As UpdateCalendarItemRequest, ByVal userState As Object)
            ' Because the cached delegate points at a private method of this instance, every
            ' update started on this proxy reports through the same UpdateCalendarItemCompleted
            ' event.
            If (Me.UpdateCalendarItemOperationCompleted Is Nothing) Then
                Me.UpdateCalendarItemOperationCompleted = AddressOf Me.OnUpdateCalendarItemOperationCompleted
            End If
            ' The userState given here comes back unchanged in the completion args' UserState,
            ' which is how a subscriber matches a result to the call that started it.
            Me.InvokeAsync("UpdateCalendarItem", New Object() {UpdateCalendarItemRequest}, Me.UpdateCalendarItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateCalendarItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCalendarItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateCalendarItemCompleted(Me, New UpdateCalendarItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DeleteCalendarItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DeleteCalendarItem(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal DeleteCalendarItemRequest As DeleteCalendarItemRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> DeleteCalendarItemResponse
            ' The request travels as the only body element. A Nothing request is serialized as an
            ' empty body part rather than rejected locally.
            Dim results() As Object = Me.Invoke("DeleteCalendarItem", New Object() {DeleteCalendarItemRequest})
            Return CType(results(0),DeleteCalendarItemResponse)
        End Function
        
        Public Overloads Sub DeleteCalendarItemAsync(ByVal DeleteCalendarItemRequest As DeleteCalendarItemRequest)
            ' Fire-and-report form: the outcome arrives only through DeleteCalendarItemCompleted,
            ' never as a return value.
            Me.DeleteCalendarItemAsync(DeleteCalendarItemRequest, Nothing)
        End Sub
        
        Public Overloads Sub DeleteCalendarItemAsync(ByVal DeleteCalendarItemRequest As DeleteCalendarItemRequest, ByVal userState As Object)
            If (Me.DeleteCalendarItemOperationCompleted Is Nothing) Then
                Me.DeleteCalendarItemOperationCompleted = AddressOf Me.OnDeleteCalendarItemOperationCompleted
            End If
            ' If another call on this proxy is still outstanding with the same non-Nothing
            ' userState, InvokeAsync rejects the new one. Concurrent deletes therefore need
            ' distinct state objects.
            Me.InvokeAsync("DeleteCalendarItem", New Object() {DeleteCalendarItemRequest}, Me.DeleteCalendarItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteCalendarItemOperationCompleted(ByVal arg As Object)
            ' Handlers attached after the call starts still receive it, because the subscriber
            ' check happens only at completion time.
            If (Not (Me.DeleteCalendarItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteCalendarItemCompleted(Me, New DeleteCalendarItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateEmail(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreateEmailRequest As CreateEmailRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreateEmailResponse
            ' Like every blocking call here, this relies on the proxy's Url and header being set
            ' beforehand. Invoke uses whatever they hold at this moment.
            Dim results() As Object = Me.Invoke("CreateEmail", New Object() {CreateEmailRequest})
            Return CType(results(0),CreateEmailResponse)
        End Function
        
        Public Overloads Sub CreateEmailAsync(ByVal CreateEmailRequest As CreateEmailRequest)
            Me.CreateEmailAsync(CreateEmailRequest, Nothing)
        End Sub
        
        Public Overloads Sub CreateEmailAsync(ByVal CreateEmailRequest As CreateEmailRequest, ByVal userState As Object)
            ' Lazy creation keeps the cost of building the delegate off proxies that only ever use
            ' the blocking calls.
            If (Me.CreateEmailOperationCompleted Is Nothing) Then
                Me.CreateEmailOperationCompleted = AddressOf Me.OnCreateEmailOperationCompleted
            End If
            ' Completion, success or failure, comes back through OnCreateEmailOperationCompleted,
            ' not through an exception on this thread.
            Me.InvokeAsync("CreateEmail", New Object() {CreateEmailRequest}, Me.CreateEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array. The response object stays inside it
                ' until a subscriber reads it.
                RaiseEvent CreateEmailCompleted(Me, New CreateEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/MoveEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function MoveEmail(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal MoveEmailRequest As MoveEmailRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> MoveEmailResponse
            ' Same request and response pattern as the others: one request object out, one
            ' response object back at index 0.
            Dim results() As Object = Me.Invoke("MoveEmail", New Object() {MoveEmailRequest})
            Return CType(results(0),MoveEmailResponse)
        End Function
        
        Public Overloads Sub MoveEmailAsync(ByVal MoveEmailRequest As MoveEmailRequest)
            Me.MoveEmailAsync(MoveEmailRequest, Nothing)
        End Sub
        
        Public Overloads Sub MoveEmailAsync(ByVal MoveEmailRequest As MoveEmailRequest, ByVal userState As Object)
            If (Me.MoveEmailOperationCompleted Is Nothing) Then
                Me.MoveEmailOperationCompleted = AddressOf Me.OnMoveEmailOperationCompleted
            End If
            ' The method name string here must match the name used by the blocking MoveEmail so
            ' both paths share the same SOAP metadata.
            Me.InvokeAsync("MoveEmail", New Object() {MoveEmailRequest}, Me.MoveEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnMoveEmailOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the finished call's result, including any error, is
            ' dropped without notice.
            If (Not (Me.MoveEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MoveEmailCompleted(Me, New MoveEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateEmailStatus", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateEmailStatus(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal UpdateEmailStatusRequest As UpdateEmailStatusRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> UpdateEmailStatusResponse
            ' A SOAP fault from the service surfaces here as a thrown SoapException, so callers
            ' wrap this call to handle status-update failures.
            Dim results() As Object = Me.Invoke("UpdateEmailStatus", New Object() {UpdateEmailStatusRequest})
            Return CType(results(0),UpdateEmailStatusResponse)
        End Function
        
        Public Overloads Sub UpdateEmailStatusAsync(ByVal UpdateEmailStatusRequest As UpdateEmailStatusRequest)
            Me.UpdateEmailStatusAsync(UpdateEmailStatusRequest, Nothing)
        End Sub
        
        Public Overloads Sub UpdateEmailStatusAsync(ByVal UpdateEmailStatusRequest As UpdateEmailStatusRequest, ByVal userState As Object)
            If (Me.UpdateEmailStatusOperationCompleted Is Nothing) Then
                Me.UpdateEmailStatusOperationCompleted = AddressOf Me.OnUpdateEmailStatusOperationCompleted
            End If
            ' Calls with no handler attached still go out over the network; only the reporting
            ' step is skipped on completion.
            Me.InvokeAsync("UpdateEmailStatus", New Object() {UpdateEmailStatusRequest}, Me.UpdateEmailStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateEmailStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateEmailStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateEmailStatusCompleted(Me, New UpdateEmailStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetEmailAttachment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetEmailAttachment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal GetEmailAttachmentRequest As GetEmailAttachmentRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> GetEmailAttachmentResponse
            ' The response is fully deserialized before this returns, so whatever the response
            ' carries is held in memory as one object.
            Dim results() As Object = Me.Invoke("GetEmailAttachment", New Object() {GetEmailAttachmentRequest})
            Return CType(results(0),GetEmailAttachmentResponse)
        End Function
        
        Public Overloads Sub GetEmailAttachmentAsync(ByVal GetEmailAttachmentRequest As GetEmailAttachmentRequest)
            Me.GetEmailAttachmentAsync(GetEmailAttachmentRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetEmailAttachmentAsync(ByVal GetEmailAttachmentRequest As GetEmailAttachmentRequest, ByVal userState As Object)
            ' The field is shared by every GetEmailAttachmentAsync call on this instance, which is
            ' safe to reuse because the delegate holds no per-call data.
            If (Me.GetEmailAttachmentOperationCompleted Is Nothing) Then
                Me.GetEmailAttachmentOperationCompleted = AddressOf Me.OnGetEmailAttachmentOperationCompleted
            End If
            ' Per-call data travels only in the argument array and userState, never in shared
            ' fields, so overlapping calls keep separate requests.
            Me.InvokeAsync("GetEmailAttachment", New Object() {GetEmailAttachmentRequest}, Me.GetEmailAttachmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEmailAttachmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEmailAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEmailAttachmentCompleted(Me, New GetEmailAttachmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DeleteEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DeleteEmail(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal DeleteEmailRequest As DeleteEmailRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> DeleteEmailResponse
            ' Invoke returns an array even with Bare style, because the base class handles every
            ' operation the same way regardless of its parameter count.
            Dim results() As Object = Me.Invoke("DeleteEmail", New Object() {DeleteEmailRequest})
            Return CType(results(0),DeleteEmailResponse)
        End Function
        
        Public Overloads Sub DeleteEmailAsync(ByVal DeleteEmailRequest As DeleteEmailRequest)
            Me.DeleteEmailAsync(DeleteEmailRequest, Nothing)
        End Sub
        
        Public Overloads Sub DeleteEmailAsync(ByVal DeleteEmailRequest As DeleteEmailRequest, ByVal userState As Object)
            If (Me.DeleteEmailOperationCompleted Is Nothing) Then
                Me.DeleteEmailOperationCompleted = AddressOf Me.OnDeleteEmailOperationCompleted
            End If
            ' The completion handler is the only place where the outcome of an async delete can be
            ' observed.
            Me.InvokeAsync("DeleteEmail", New Object() {DeleteEmailRequest}, Me.DeleteEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when CancelAsync was called with this call's userState before
                ' it finished.
                RaiseEvent DeleteEmailCompleted(Me, New DeleteEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateEmailTemplate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateEmailTemplate(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal CreateEmailTemplateRequest As CreateEmailTemplateRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> CreateEmailTemplateResponse
            ' Template creation follows the same header, action and cast steps as the other
            ' operations, so changing the namespace in one attribute breaks only that operation.
            Dim results() As Object = Me.Invoke("CreateEmailTemplate", New Object() {CreateEmailTemplateRequest})
            Return CType(results(0),CreateEmailTemplateResponse)
        End Function
        
        Public Overloads Sub CreateEmailTemplateAsync(ByVal CreateEmailTemplateRequest As CreateEmailTemplateRequest)
            Me.CreateEmailTemplateAsync(CreateEmailTemplateRequest, Nothing)
        End Sub
        
        Public Overloads Sub CreateEmailTemplateAsync(ByVal CreateEmailTemplateRequest As CreateEmailTemplateRequest, ByVal userState As Object)
            ' After the first async call, this check is false for every later call on the same
            ' proxy.
            If (Me.CreateEmailTemplateOperationCompleted Is Nothing) Then
                Me.CreateEmailTemplateOperationCompleted = AddressOf Me.OnCreateEmailTemplateOperationCompleted
            End If
            ' The returned Sub gives no handle to the call; the userState is the only key for
            ' cancelling or matching it later.
            Me.InvokeAsync("CreateEmailTemplate", New Object() {CreateEmailTemplateRequest}, Me.CreateEmailTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateEmailTemplateOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateEmailTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateEmailTemplateCompleted(Me, New CreateEmailTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateEmailTemplate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateEmailTemplate(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> ByVal UpdateEmailTemplateRequest As UpdateEmailTemplateRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.solnenia.com/")> UpdateEmailTemplateResponse
            ' Cast failures and SOAP faults both surface to the caller as exceptions from this
            ' line or the one before.
            Dim results() As Object = Me.Invoke("UpdateEmailTemplate", New Object() {UpdateEmailTemplateRequest})
            Return CType(results(0),UpdateEmailTemplateResponse)
        End Function
        
        Public Overloads Sub UpdateEmailTemplateAsync(ByVal UpdateEmailTemplateRequest As UpdateEmailTemplateRequest)
            Me.UpdateEmailTemplateAsync(UpdateEmailTemplateRequest, Nothing)
        End Sub
        
        Public Overloads Sub UpdateEmailTemplateAsync(ByVal UpdateEmailTemplateRequest As UpdateEmailTemplateRequest, ByVal userState As Object)
            If (Me.UpdateEmailTemplateOperationCompleted Is Nothing) Then
                Me.UpdateEmailTemplateOperationCompleted = AddressOf Me.OnUpdateEmailTemplateOperationCompleted
            End If
            ' As with every async form here, exceptions from serialization or transport are
            ' reported through the completion args' Error, not thrown from this call.
            Me.InvokeAsync("UpdateEmailTemplate", New Object() {UpdateEmailTemplateRequest}, Me.UpdateEmailTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateEmailTemplateOperationCompleted(ByVal arg As Object)
            ' The backing field read here is the one VB creates for the
            ' UpdateEmailTemplateCompleted event.
            If (Not (Me.UpdateEmailTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateEmailTemplateCompleted(Me, New UpdateEmailTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base CancelAsync so code outside the class can reach it. It targets the
        ''' pending call whose userState equals the given object, and that call's completion then
        ''' reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host is localhost, compared without regard
        ''' to case, on a port of 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and String.Empty are turned away before parsing, because the Uri constructor
            ' would throw on them.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw UriFormatException, which
            ' reaches the caller.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' SOAP header whose string properties and extra attributes are written as one element in the
    ''' service's namespace. Serializable allows runtime serialization, and DebuggerStepThrough
    ''' makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://api.solnenia.com/", IsNullable:=false)>  _
    Public Class ApiAuthentication
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' This and the three string fields below start as Nothing. The XML serializer leaves a
        ''' Nothing string out of the header instead of writing an empty element.
        ''' </summary>
        Private loginNameField As String
        
        Private passwordField As String
        
        Private companyField As String
        
        Private identityField As String
        
        ''' <summary>
        ''' Holds attributes on the header element that match no property, so they survive a
        ''' read-then-write round trip.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        Public Property LoginName() As String
            Get
                Return Me.loginNameField
            End Get
            Set
                Me.loginNameField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain pass-through accessor like the other three; no value is checked or trimmed, so
        ''' whatever is assigned is sent as is.
        ''' </summary>
        Public Property Identity() As String
            Get
                Return Me.identityField
            End Get
            Set
                Me.identityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAnyAttribute makes the serializer fill this array with unmapped attributes when
        ''' reading and write them back when serializing. Nothing means none are written.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a mail id with an attachment id. Both are Integers, so an unset instance serializes as
    ''' 0 for each rather than being left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ForwardedAttachment
        
        Private mailIDField As Integer
        
        Private attachmentIDField As Integer
        
        Public Property MailID() As Integer
            Get
                Return Me.mailIDField
            End Get
            Set
                Me.mailIDField = value
            End Set
        End Property
        
        Public Property AttachmentID() As Integer
            Get
                Return Me.attachmentIDField
            End Get
            Set
                Me.attachmentIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Combines a volume id, a comparison kind and a Decimal value. Unset members serialize as 0,
    ''' as the enum's default value, and as 0 respectively, because none of them can be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class VolumeFilter
        
        Private volumeIDField As Integer
        
        Private compareField As NumericCompareType
        
        ''' <summary>
        ''' Decimal keeps the value exact in base 10, so a value like 0.1 round-trips through XML
        ''' without binary rounding.
        ''' </summary>
        Private valueField As Decimal
        
        Public Property VolumeID() As Integer
            Get
                Return Me.volumeIDField
            End Get
            Set
                Me.volumeIDField = value
            End Set
        End Property
        
        Public Property Compare() As NumericCompareType
            Get
                Return Me.compareField
            End Get
            Set
                Me.compareField = value
            End Set
        End Property
        
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Name and value pair carried as strings. Any non-text value must be converted to text by the
    ''' caller before it is assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ReportParameterRequest
        
        ''' <summary>
        ''' Both fields start as Nothing, and the serializer then leaves that element out of the
        ''' request rather than sending an empty name or value.
        ''' </summary>
        Private parameterNameField As String
        
        Private valueField As String
        
        Public Property ParameterName() As String
            Get
                Return Me.parameterNameField
            End Get
            Set
                Me.parameterNameField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
End Namespace
