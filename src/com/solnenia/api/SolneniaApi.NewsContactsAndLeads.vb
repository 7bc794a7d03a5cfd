' Client-side SOAP proxy operations for a remote API covering web categories, product-to-category
' links, company news, random messages, a responder trigger, SMS, vendor bills, customer contacts
' and customer leads. Each operation has the same shape: a blocking function hands its request
' object to the base class Invoke under the operation's name and casts the first result, while a
' pair of Async subs start the same call through InvokeAsync with a per-operation callback field.
' That callback field is filled on first use with a private handler, which takes the base class
' completion arguments, repackages them into an operation-specific event args type and raises the
' matching Completed event. The synchronous methods declare ApiAuthenticationValue as a SOAP
' header, and the Async variants dispatch by those same method names, so that member should hold
' its value before either kind of call.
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
        ''' Overload without caller state forwards Nothing as userState, so the Completed event
        ''' reports UserState as Nothing and a caller running several deletions at once cannot tell
        ''' their completions apart by state.
        ''' </summary>
        Public Sub DeleteWebCategoryAsync(ByVal DeleteWebCategoryRequest As DeleteWebCategoryRequest)
            Me.DeleteWebCategoryAsync(DeleteWebCategoryRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is queued; the outcome, including any exception, arrives
        ''' only through the DeleteWebCategoryCompleted event, never as a thrown error from this
        ''' sub.
        ''' </summary>
        Public Sub DeleteWebCategoryAsync(ByVal DeleteWebCategoryRequest As DeleteWebCategoryRequest, ByVal userState As Object)
            ' The callback delegate is created lazily once per proxy instance and reused for every
            ' later DeleteWebCategory call on it, so repeated calls do not allocate a new delegate
            ' each time.
            If (Me.DeleteWebCategoryOperationCompleted Is Nothing) Then
                Me.DeleteWebCategoryOperationCompleted = AddressOf Me.OnDeleteWebCategoryOperationCompleted
            End If
            ' InvokeAsync finds the SOAP settings (action, binding style, headers) by this method
            ' name string, so the string has to keep matching the name of the synchronous method
            ' that carries those attributes.
            Me.InvokeAsync("DeleteWebCategory", New Object() {DeleteWebCategoryRequest}, Me.DeleteWebCategoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes; the base class posts it through the
        ''' synchronization context captured when InvokeAsync was called, so on a UI thread the
        ''' event handlers run on that thread.
        ''' </summary>
        Private Sub OnDeleteWebCategoryOperationCompleted(ByVal arg As Object)
            ' DeleteWebCategoryCompletedEvent is the hidden backing field Visual Basic declares
            ' for the DeleteWebCategoryCompleted event; it is Nothing when no handler is attached,
            ' in which case no args object is built and the result is discarded.
            If (Not (Me.DeleteWebCategoryCompletedEvent) Is Nothing) Then
                ' The callback signature takes Object, but the base class hands in an
                ' InvokeCompletedEventArgs, so this cast matches what InvokeAsync delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied unchanged, so a failed or cancelled
                ' call still raises this event, with Error set or Cancelled True, and handlers
                ' must check those before using the results.
                RaiseEvent DeleteWebCategoryCompleted(Me, New DeleteWebCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SoapHeaderAttribute sends the value of the class member named ApiAuthenticationValue as
        ''' a SOAP header; SoapDocumentMethodAttribute sets the SOAPAction URI and, with Literal use
        ''' and Bare style, puts the request object itself in the SOAP body instead of wrapping it
        ''' in an element named after the method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/AddProductsToCategory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function AddProductsToCategory(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal AddProductsToCategoryRequest As AddProductsToCategoryRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> AddProductsToCategoryResponse
            ' Invoke serializes the one-element argument array to XML, posts it to the proxy's Url
            ' and blocks until the reply arrives; a SOAP fault from the server surfaces as a
            ' SoapException and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("AddProductsToCategory", New Object() {AddProductsToCategoryRequest})
            ' With the bare document style the reply body is a single element, so Invoke returns a
            ' one-element array, for example {AddProductsToCategoryResponse instance}, and index 0
            ' is cast to the response type; a reply of another type would raise
            ' InvalidCastException here.
            Return CType(results(0),AddProductsToCategoryResponse)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards Nothing as userState; use the two-argument form when
        ''' several AddProductsToCategory calls may be outstanding and their completions must be
        ''' told apart.
        ''' </summary>
        Public Sub AddProductsToCategoryAsync(ByVal AddProductsToCategoryRequest As AddProductsToCategoryRequest)
            Me.AddProductsToCategoryAsync(AddProductsToCategoryRequest, Nothing)
        End Sub
        
        Public Sub AddProductsToCategoryAsync(ByVal AddProductsToCategoryRequest As AddProductsToCategoryRequest, ByVal userState As Object)
            ' The callback field is Nothing only before the first asynchronous
            ' AddProductsToCategory call on this instance; afterwards the same delegate is passed
            ' to InvokeAsync each time.
            If (Me.AddProductsToCategoryOperationCompleted Is Nothing) Then
                Me.AddProductsToCategoryOperationCompleted = AddressOf Me.OnAddProductsToCategoryOperationCompleted
            End If
            ' The argument array must have exactly one element, matching the single bare parameter
            ' of the synchronous method looked up by the name "AddProductsToCategory".
            Me.InvokeAsync("AddProductsToCategory", New Object() {AddProductsToCategoryRequest}, Me.AddProductsToCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddProductsToCategoryOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when no handler is attached to AddProductsToCategoryCompleted, so a
            ' caller that starts the call without subscribing never sees its result or error.
            If (Not (Me.AddProductsToCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' InvokeCompletedEventArgs.Results holds the same object array that the
                ' synchronous Invoke would return, and it is handed on so the derived args type
                ' can expose the typed response.
                RaiseEvent AddProductsToCategoryCompleted(Me, New AddProductsToCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DeleteProductFromCategory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DeleteProductFromCategory(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal DeleteProductFromCategoryRequest As DeleteProductFromCategoryRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> DeleteProductFromCategoryResponse
            ' The request is wrapped in a one-element array because the base class Invoke takes
            ' all parameters as Object values in declaration order.
            Dim results() As Object = Me.Invoke("DeleteProductFromCategory", New Object() {DeleteProductFromCategoryRequest})
            ' Index 0 holds the deserialized DeleteProductFromCategoryResponse; because Option
            ' Strict is off the conversion would be allowed implicitly, but CType keeps the cast
            ' explicit.
            Return CType(results(0),DeleteProductFromCategoryResponse)
        End Function
        
        Public Sub DeleteProductFromCategoryAsync(ByVal DeleteProductFromCategoryRequest As DeleteProductFromCategoryRequest)
            ' Forwards Nothing as userState, so handlers of DeleteProductFromCategoryCompleted
            ' receive UserState Nothing for calls started through this overload.
            Me.DeleteProductFromCategoryAsync(DeleteProductFromCategoryRequest, Nothing)
        End Sub
        
        Public Sub DeleteProductFromCategoryAsync(ByVal DeleteProductFromCategoryRequest As DeleteProductFromCategoryRequest, ByVal userState As Object)
            ' The check-then-assign on the callback field is not locked, so two threads starting
            ' the first call at once may each assign a delegate; both point at the same handler,
            ' so the result is the same.
            If (Me.DeleteProductFromCategoryOperationCompleted Is Nothing) Then
                Me.DeleteProductFromCategoryOperationCompleted = AddressOf Me.OnDeleteProductFromCategoryOperationCompleted
            End If
            ' The userState object travels with the call and comes back in the completion args,
            ' and the same object can be given to the base class CancelAsync to cancel this
            ' particular call.
            Me.InvokeAsync("DeleteProductFromCategory", New Object() {DeleteProductFromCategoryRequest}, Me.DeleteProductFromCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteProductFromCategoryOperationCompleted(ByVal arg As Object)
            ' The event field is read here on the posting context, so handlers attached after
            ' InvokeAsync but before completion are still invoked.
            If (Not (Me.DeleteProductFromCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True when the call was stopped through CancelAsync, in which case
                ' the results carry no usable response.
                RaiseEvent DeleteProductFromCategoryCompleted(Me, New DeleteProductFromCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCompanyNews", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCompanyNews(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCompanyNewsRequest As GetCompanyNewsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCompanyNewsResponse
            ' Blocks the calling thread for the whole round trip; on a UI thread prefer
            ' GetCompanyNewsAsync so the interface stays responsive.
            Dim results() As Object = Me.Invoke("GetCompanyNews", New Object() {GetCompanyNewsRequest})
            ' The reply's single body element is deserialized into GetCompanyNewsResponse using
            ' the namespace from the XmlElementAttribute on the return type, so an element in
            ' another namespace would not deserialize into this type.
            Return CType(results(0),GetCompanyNewsResponse)
        End Function
        
        Public Sub GetCompanyNewsAsync(ByVal GetCompanyNewsRequest As GetCompanyNewsRequest)
            ' Starts GetCompanyNews without caller state; the completion still arrives through
            ' GetCompanyNewsCompleted.
            Me.GetCompanyNewsAsync(GetCompanyNewsRequest, Nothing)
        End Sub
        
        Public Sub GetCompanyNewsAsync(ByVal GetCompanyNewsRequest As GetCompanyNewsRequest, ByVal userState As Object)
            If (Me.GetCompanyNewsOperationCompleted Is Nothing) Then
                Me.GetCompanyNewsOperationCompleted = AddressOf Me.OnGetCompanyNewsOperationCompleted
            End If
            ' "GetCompanyNews" doubles as the method-lookup key for InvokeAsync, so the SOAPAction
            ' and header settings used are those declared on the synchronous GetCompanyNews.
            Me.InvokeAsync("GetCompanyNews", New Object() {GetCompanyNewsRequest}, Me.GetCompanyNewsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCompanyNewsOperationCompleted(ByVal arg As Object)
            ' Building GetCompanyNewsCompletedEventArgs only when a handler exists avoids work for
            ' calls whose results nobody listens for.
            If (Not (Me.GetCompanyNewsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCompanyNewsCompleted(Me, New GetCompanyNewsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCompanyNewsItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCompanyNewsItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCompanyNewsItemRequest As GetCompanyNewsItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCompanyNewsItemResponse
            ' Invoke returns only after the full response is read or an exception is thrown; there
            ' is no partial result for GetCompanyNewsItem.
            Dim results() As Object = Me.Invoke("GetCompanyNewsItem", New Object() {GetCompanyNewsItemRequest})
            ' results(0) is the only slot used because the bare, literal binding yields one
            ' response element per reply.
            Return CType(results(0),GetCompanyNewsItemResponse)
        End Function
        
        Public Sub GetCompanyNewsItemAsync(ByVal GetCompanyNewsItemRequest As GetCompanyNewsItemRequest)
            Me.GetCompanyNewsItemAsync(GetCompanyNewsItemRequest, Nothing)
        End Sub
        
        Public Sub GetCompanyNewsItemAsync(ByVal GetCompanyNewsItemRequest As GetCompanyNewsItemRequest, ByVal userState As Object)
            ' Lazily binds the completion delegate the first time GetCompanyNewsItemAsync runs on
            ' this instance.
            If (Me.GetCompanyNewsItemOperationCompleted Is Nothing) Then
                Me.GetCompanyNewsItemOperationCompleted = AddressOf Me.OnGetCompanyNewsItemOperationCompleted
            End If
            ' The request object is serialized when the call runs, so changing its fields right
            ' after this line may or may not affect what is sent.
            Me.InvokeAsync("GetCompanyNewsItem", New Object() {GetCompanyNewsItemRequest}, Me.GetCompanyNewsItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCompanyNewsItemOperationCompleted(ByVal arg As Object)
            ' When no handler is attached to GetCompanyNewsItemCompleted, any error from the call
            ' is silently dropped.
            If (Not (Me.GetCompanyNewsItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCompanyNewsItemCompleted(Me, New GetCompanyNewsItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetRandomMessage", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetRandomMessage(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetRandomMessageRequest As GetRandomMessageRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetRandomMessageResponse
            ' Same blocking pattern as the other operations: one request in, one typed response
            ' out, with faults raised as exceptions rather than returned in the response.
            Dim results() As Object = Me.Invoke("GetRandomMessage", New Object() {GetRandomMessageRequest})
            Return CType(results(0),GetRandomMessageResponse)
        End Function
        
        Public Sub GetRandomMessageAsync(ByVal GetRandomMessageRequest As GetRandomMessageRequest)
            ' Forwards Nothing as userState for GetRandomMessage.
            Me.GetRandomMessageAsync(GetRandomMessageRequest, Nothing)
        End Sub
        
        Public Sub GetRandomMessageAsync(ByVal GetRandomMessageRequest As GetRandomMessageRequest, ByVal userState As Object)
            If (Me.GetRandomMessageOperationCompleted Is Nothing) Then
                Me.GetRandomMessageOperationCompleted = AddressOf Me.OnGetRandomMessageOperationCompleted
            End If
            ' The callback is passed on every call, but after the first call it is the same
            ' delegate instance stored in GetRandomMessageOperationCompleted.
            Me.InvokeAsync("GetRandomMessage", New Object() {GetRandomMessageRequest}, Me.GetRandomMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRandomMessageOperationCompleted(ByVal arg As Object)
            ' Tests the hidden event field rather than the event name, because Visual Basic does
            ' not allow comparing an event itself to Nothing.
            If (Not (Me.GetRandomMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRandomMessageCompleted(Me, New GetRandomMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/FireResponder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function FireResponder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal FireResponderRequest As FireResponderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> FireResponderResponse
            ' FireResponder performs an action on the server; a timeout or dropped connection
            ' raises an exception without telling whether the server already acted, so blind
            ' retries can repeat it.
            Dim results() As Object = Me.Invoke("FireResponder", New Object() {FireResponderRequest})
            ' Returns the FireResponderResponse deserialized from the single reply element at
            ' index 0.
            Return CType(results(0),FireResponderResponse)
        End Function
        
        Public Sub FireResponderAsync(ByVal FireResponderRequest As FireResponderRequest)
            Me.FireResponderAsync(FireResponderRequest, Nothing)
        End Sub
        
        Public Sub FireResponderAsync(ByVal FireResponderRequest As FireResponderRequest, ByVal userState As Object)
            If (Me.FireResponderOperationCompleted Is Nothing) Then
                ' Binds OnFireResponderOperationCompleted once; all asynchronous FireResponder
                ' calls on this instance share that handler.
                Me.FireResponderOperationCompleted = AddressOf Me.OnFireResponderOperationCompleted
            End If
            ' The header value in ApiAuthenticationValue is read when the request is serialized,
            ' not when this sub is called, so changing it while the call is pending can affect
            ' what is sent.
            Me.InvokeAsync("FireResponder", New Object() {FireResponderRequest}, Me.FireResponderOperationCompleted, userState)
        End Sub
        
        Private Sub OnFireResponderOperationCompleted(ByVal arg As Object)
            ' No handler on FireResponderCompleted means no notification of success or failure for
            ' the triggered action.
            If (Not (Me.FireResponderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FireResponderCompleted(Me, New FireResponderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SendSms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SendSms(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SendSmsRequest As SendSmsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SendSmsResponse
            ' Sending an SMS has an external effect; a WebException after the request left the
            ' client leaves the outcome unknown, so retrying can send the message twice.
            Dim results() As Object = Me.Invoke("SendSms", New Object() {SendSmsRequest})
            ' results(0) is the SendSmsResponse; a SOAP fault never reaches this line because
            ' Invoke throws first.
            Return CType(results(0),SendSmsResponse)
        End Function
        
        Public Sub SendSmsAsync(ByVal SendSmsRequest As SendSmsRequest)
            Me.SendSmsAsync(SendSmsRequest, Nothing)
        End Sub
        
        Public Sub SendSmsAsync(ByVal SendSmsRequest As SendSmsRequest, ByVal userState As Object)
            ' Lazy one-time assignment of the SendSms completion delegate for this proxy instance.
            If (Me.SendSmsOperationCompleted Is Nothing) Then
                Me.SendSmsOperationCompleted = AddressOf Me.OnSendSmsOperationCompleted
            End If
            ' SendSms runs in the background after this line; the request object should not be
            ' reused for another send until the completion event fires.
            Me.InvokeAsync("SendSms", New Object() {SendSmsRequest}, Me.SendSmsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendSmsOperationCompleted(ByVal arg As Object)
            ' Handlers of SendSmsCompleted should inspect Error, since a failed send is reported
            ' there rather than thrown.
            If (Not (Me.SendSmsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendSmsCompleted(Me, New SendSmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateVendorBill", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateVendorBill(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateVendorBillRequest As CreateVendorBillRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateVendorBillResponse
            ' Creates a vendor bill on the server through a blocking round trip; like the other
            ' creating calls, an exception after sending leaves it unknown whether the bill
            ' exists.
            Dim results() As Object = Me.Invoke("CreateVendorBill", New Object() {CreateVendorBillRequest})
            ' The created bill's response comes back as the single element at index 0 and is cast
            ' to CreateVendorBillResponse.
            Return CType(results(0),CreateVendorBillResponse)
        End Function
        
        Public Sub CreateVendorBillAsync(ByVal CreateVendorBillRequest As CreateVendorBillRequest)
            Me.CreateVendorBillAsync(CreateVendorBillRequest, Nothing)
        End Sub
        
        Public Sub CreateVendorBillAsync(ByVal CreateVendorBillRequest As CreateVendorBillRequest, ByVal userState As Object)
            ' CreateVendorBillOperationCompleted is filled on the first asynchronous call and kept
            ' for the lifetime of this proxy instance.
            If (Me.CreateVendorBillOperationCompleted Is Nothing) Then
                Me.CreateVendorBillOperationCompleted = AddressOf Me.OnCreateVendorBillOperationCompleted
            End If
            ' The one-element argument array mirrors the synchronous CreateVendorBill signature
            ' that InvokeAsync resolves by this name.
            Me.InvokeAsync("CreateVendorBill", New Object() {CreateVendorBillRequest}, Me.CreateVendorBillOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateVendorBillOperationCompleted(ByVal arg As Object)
            ' Without a handler on CreateVendorBillCompleted, the result of the creation is
            ' discarded.
            If (Not (Me.CreateVendorBillCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateVendorBillCompleted(Me, New CreateVendorBillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateCustomerContact", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateCustomerContact(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateCustomerContactRequest As CreateCustomerContactRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateCustomerContactResponse
            ' Blocking creation of a customer contact; the request object is serialized into the
            ' body element in the namespace given by XmlElementAttribute.
            Dim results() As Object = Me.Invoke("CreateCustomerContact", New Object() {CreateCustomerContactRequest})
            ' Returns the single deserialized CreateCustomerContactResponse found at index 0.
            Return CType(results(0),CreateCustomerContactResponse)
        End Function
        
        Public Sub CreateCustomerContactAsync(ByVal CreateCustomerContactRequest As CreateCustomerContactRequest)
            Me.CreateCustomerContactAsync(CreateCustomerContactRequest, Nothing)
        End Sub
        
        Public Sub CreateCustomerContactAsync(ByVal CreateCustomerContactRequest As CreateCustomerContactRequest, ByVal userState As Object)
            ' Delegate for the CreateCustomerContact completion is created once and reused.
            If (Me.CreateCustomerContactOperationCompleted Is Nothing) Then
                Me.CreateCustomerContactOperationCompleted = AddressOf Me.OnCreateCustomerContactOperationCompleted
            End If
            ' Passing a distinct userState for each concurrent contact creation lets handlers
            ' match each completion to its request.
            Me.InvokeAsync("CreateCustomerContact", New Object() {CreateCustomerContactRequest}, Me.CreateCustomerContactOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateCustomerContactOperationCompleted(ByVal arg As Object)
            ' Args are built only when a handler exists on CreateCustomerContactCompleted.
            If (Not (Me.CreateCustomerContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateCustomerContactCompleted(Me, New CreateCustomerContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateCustomerContact", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateCustomerContact(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal UpdateCustomerContactRequest As UpdateCustomerContactRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> UpdateCustomerContactResponse
            ' Sends the update request and blocks until the server replies or a fault is raised as
            ' an exception.
            Dim results() As Object = Me.Invoke("UpdateCustomerContact", New Object() {UpdateCustomerContactRequest})
            ' The UpdateCustomerContactResponse is read from index 0, the only element the bare
            ' binding returns.
            Return CType(results(0),UpdateCustomerContactResponse)
        End Function
        
        Public Sub UpdateCustomerContactAsync(ByVal UpdateCustomerContactRequest As UpdateCustomerContactRequest)
            Me.UpdateCustomerContactAsync(UpdateCustomerContactRequest, Nothing)
        End Sub
        
        Public Sub UpdateCustomerContactAsync(ByVal UpdateCustomerContactRequest As UpdateCustomerContactRequest, ByVal userState As Object)
            ' Lazy, once-per-instance binding of the UpdateCustomerContact completion delegate.
            If (Me.UpdateCustomerContactOperationCompleted Is Nothing) Then
                Me.UpdateCustomerContactOperationCompleted = AddressOf Me.OnUpdateCustomerContactOperationCompleted
            End If
            ' The update runs asynchronously; two outstanding updates to the same contact may
            ' complete in either order.
            Me.InvokeAsync("UpdateCustomerContact", New Object() {UpdateCustomerContactRequest}, Me.UpdateCustomerContactOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateCustomerContactOperationCompleted(ByVal arg As Object)
            ' Handlers on UpdateCustomerContactCompleted receive the original UserState, which is
            ' how concurrent updates are told apart.
            If (Not (Me.UpdateCustomerContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateCustomerContactCompleted(Me, New UpdateCustomerContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DeleteCustomerContact", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DeleteCustomerContact(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal DeleteCustomerContactRequest As DeleteCustomerContactRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> DeleteCustomerContactResponse
            ' Blocking delete; a SOAP fault such as a rejected deletion surfaces as a
            ' SoapException from Invoke.
            Dim results() As Object = Me.Invoke("DeleteCustomerContact", New Object() {DeleteCustomerContactRequest})
            ' Casts the single reply element at index 0 to DeleteCustomerContactResponse.
            Return CType(results(0),DeleteCustomerContactResponse)
        End Function
        
        Public Sub DeleteCustomerContactAsync(ByVal DeleteCustomerContactRequest As DeleteCustomerContactRequest)
            Me.DeleteCustomerContactAsync(DeleteCustomerContactRequest, Nothing)
        End Sub
        
        Public Sub DeleteCustomerContactAsync(ByVal DeleteCustomerContactRequest As DeleteCustomerContactRequest, ByVal userState As Object)
            ' Binds the DeleteCustomerContact completion delegate on first use only.
            If (Me.DeleteCustomerContactOperationCompleted Is Nothing) Then
                Me.DeleteCustomerContactOperationCompleted = AddressOf Me.OnDeleteCustomerContactOperationCompleted
            End If
            ' The operation name must stay in step with the synchronous DeleteCustomerContact,
            ' whose attributes InvokeAsync applies to this call.
            Me.InvokeAsync("DeleteCustomerContact", New Object() {DeleteCustomerContactRequest}, Me.DeleteCustomerContactOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteCustomerContactOperationCompleted(ByVal arg As Object)
            ' No handler on DeleteCustomerContactCompleted means the outcome of the delete is
            ' never reported.
            If (Not (Me.DeleteCustomerContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteCustomerContactCompleted(Me, New DeleteCustomerContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DeleteCustomerLead", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DeleteCustomerLead(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal DeleteCustomerLeadRequest As DeleteCustomerLeadRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> DeleteCustomerLeadResponse
            ' Sends the lead deletion and waits; errors arrive as exceptions, not as a flag in the
            ' response.
            Dim results() As Object = Me.Invoke("DeleteCustomerLead", New Object() {DeleteCustomerLeadRequest})
            ' Index 0 carries the DeleteCustomerLeadResponse produced from the reply's single body
            ' element.
            Return CType(results(0),DeleteCustomerLeadResponse)
        End Function
        
        Public Sub DeleteCustomerLeadAsync(ByVal DeleteCustomerLeadRequest As DeleteCustomerLeadRequest)
            Me.DeleteCustomerLeadAsync(DeleteCustomerLeadRequest, Nothing)
        End Sub
        
        Public Sub DeleteCustomerLeadAsync(ByVal DeleteCustomerLeadRequest As DeleteCustomerLeadRequest, ByVal userState As Object)
            ' One delegate per instance serves all asynchronous DeleteCustomerLead calls.
            If (Me.DeleteCustomerLeadOperationCompleted Is Nothing) Then
                Me.DeleteCustomerLeadOperationCompleted = AddressOf Me.OnDeleteCustomerLeadOperationCompleted
            End If
            ' Each call's userState is returned unchanged in DeleteCustomerLeadCompleted, so a
            ' lead identifier passed here can identify the completion.
            Me.InvokeAsync("DeleteCustomerLead", New Object() {DeleteCustomerLeadRequest}, Me.DeleteCustomerLeadOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteCustomerLeadOperationCompleted(ByVal arg As Object)
            ' The result is dropped when DeleteCustomerLeadCompleted has no handlers.
            If (Not (Me.DeleteCustomerLeadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteCustomerLeadCompleted(Me, New DeleteCustomerLeadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateCustomerLead", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateCustomerLead(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateCustomerLeadRequest As CreateCustomerLeadRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateCustomerLeadResponse
            ' Blocking creation of a customer lead, authenticated through the
            ' ApiAuthenticationValue header declared on this method.
            Dim results() As Object = Me.Invoke("CreateCustomerLead", New Object() {CreateCustomerLeadRequest})
            ' Returns the CreateCustomerLeadResponse deserialized into results(0).
            Return CType(results(0),CreateCustomerLeadResponse)
        End Function
        
        Public Sub CreateCustomerLeadAsync(ByVal CreateCustomerLeadRequest As CreateCustomerLeadRequest)
            Me.CreateCustomerLeadAsync(CreateCustomerLeadRequest, Nothing)
        End Sub
        
        Public Sub CreateCustomerLeadAsync(ByVal CreateCustomerLeadRequest As CreateCustomerLeadRequest, ByVal userState As Object)
            ' First asynchronous CreateCustomerLead call on this instance binds the completion
            ' delegate; later calls reuse it.
            If (Me.CreateCustomerLeadOperationCompleted Is Nothing) Then
                Me.CreateCustomerLeadOperationCompleted = AddressOf Me.OnCreateCustomerLeadOperationCompleted
            End If
            ' Starts the lead creation in the background; the response is delivered through the
            ' CreateCustomerLeadCompleted event.
            Me.InvokeAsync("CreateCustomerLead", New Object() {CreateCustomerLeadRequest}, Me.CreateCustomerLeadOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateCustomerLeadOperationCompleted(ByVal arg As Object)
            ' When handlers exist, completion args are built from the base class results and
            ' raised with this proxy as sender.
            If (Not (Me.CreateCustomerLeadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateCustomerLeadCompleted(Me, New CreateCustomerLeadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCustomerLeads", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCustomerLeads(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCustomerLeadsRequest As GetCustomerLeadsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCustomerLeadsResponse
            ' Fetches customer leads through a blocking call; the filtering is carried entirely by
            ' the request object.
            Dim results() As Object = Me.Invoke("GetCustomerLeads", New Object() {GetCustomerLeadsRequest})
            ' The bare reply yields one element, for example {GetCustomerLeadsResponse instance},
            ' and index 0 is cast to that type.
            Return CType(results(0),GetCustomerLeadsResponse)
        End Function
        
        Public Sub GetCustomerLeadsAsync(ByVal GetCustomerLeadsRequest As GetCustomerLeadsRequest)
            ' Forwards Nothing as userState for GetCustomerLeads, so completions from this
            ' overload cannot be told apart by state.
            Me.GetCustomerLeadsAsync(GetCustomerLeadsRequest, Nothing)
        End Sub
        
        Public Sub GetCustomerLeadsAsync(ByVal GetCustomerLeadsRequest As GetCustomerLeadsRequest, ByVal userState As Object)
            ' Binds GetCustomerLeadsOperationCompleted to its handler the first time this
            ' operation is started asynchronously.
            If (Me.GetCustomerLeadsOperationCompleted Is Nothing) Then
                Me.GetCustomerLeadsOperationCompleted = AddressOf Me.OnGetCustomerLeadsOperationCompleted
            End If
            ' InvokeAsync looks up "GetCustomerLeads" to reuse the header and binding settings of
            ' the synchronous method, then reports through the bound callback.
            Me.InvokeAsync("GetCustomerLeads", New Object() {GetCustomerLeadsRequest}, Me.GetCustomerLeadsOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
