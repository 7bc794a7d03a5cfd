' Client-side proxy methods for a SOAP service built on SoapHttpClientProtocol, covering customer
' notes, volumes, real-time commissions, rank qualifications, qualification overrides, inventory
' adjustment, customer sites and extended customer records. Each operation comes in three paths
' that share one wire format: a blocking function that calls Invoke and casts the first result, a
' pair of Async overloads where the one-argument form forwards with Nothing state and the
' two-argument form caches a per-operation callback delegate before calling InvokeAsync, and a
' private completion handler the base class calls back. That handler wraps results, error, cancel
' flag and user state into an operation-specific event-args object and raises the matching
' Completed event only if someone has subscribed. Every operation is literal document style with a
' bare body element, and every call sends whatever the ApiAuthenticationValue member holds at that
' moment as a SOAP header.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    Partial Public Class SolneniaApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Called by the base class when an asynchronous GetFiles call ends, whether it succeeded,
        ''' failed or was cancelled. The argument is typed Object because a SendOrPostCallback can
        ''' only pass Object.
        ''' </summary>
        Private Sub OnGetFilesOperationCompleted(ByVal arg As Object)
            ' GetFilesCompletedEvent is the backing delegate Visual Basic generates for the
            ' GetFilesCompleted event. It stays Nothing until a handler is added, and with no
            ' handler the finished call is dropped without further work.
            If (Not (Me.GetFilesCompletedEvent) Is Nothing) Then
                ' Unboxes the completion data. A value of any other type would throw
                ' InvalidCastException here and never reach subscribers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values come straight from the base class. Results holds the reply
                ' objects with the return value first, Error carries the SoapException or
                ' WebException when the call failed, and Cancelled is true after CancelAsync was
                ' called with the same userState.
                RaiseEvent GetFilesCompleted(Me, New GetFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCustomerNotes", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCustomerNotes(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCustomerNotesRequest As GetCustomerNotesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCustomerNotesResponse
            ' Blocks until the reply arrives. The string must match this method's name exactly,
            ' because Invoke finds the attributes above, including the SOAP action and header, by
            ' looking up the method with that name. A SOAP fault comes back as SoapException and a
            ' transport failure as WebException.
            Dim results() As Object = Me.Invoke("GetCustomerNotes", New Object() {GetCustomerNotesRequest})
            ' Index 0 is the deserialized return value. This signature has no ByRef parameters, so
            ' the array carries nothing else worth reading.
            Return CType(results(0),GetCustomerNotesResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomerNotesAsync(ByVal GetCustomerNotesRequest As GetCustomerNotesRequest)
            ' Passing Nothing as state leaves UserState empty in the completed event. Two
            ' overlapping GetCustomerNotes calls started through this overload therefore cannot be
            ' told apart when they finish.
            Me.GetCustomerNotesAsync(GetCustomerNotesRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomerNotesAsync(ByVal GetCustomerNotesRequest As GetCustomerNotesRequest, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept in this
            ' field. Later calls hand InvokeAsync the same delegate instead of creating a new one
            ' each time.
            If (Me.GetCustomerNotesOperationCompleted Is Nothing) Then
                Me.GetCustomerNotesOperationCompleted = AddressOf Me.OnGetCustomerNotesOperationCompleted
            End If
            ' Returns at once while the base class runs the request in the background. The cached
            ' callback is posted through the synchronization context captured now, so in a UI
            ' application GetCustomerNotesCompleted fires on the thread that started the call.
            Me.InvokeAsync("GetCustomerNotes", New Object() {GetCustomerNotesRequest}, Me.GetCustomerNotesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped base-class callback to the typed GetCustomerNotesCompleted event. It
        ''' is wired up through the delegate field that GetCustomerNotesAsync fills.
        ''' </summary>
        Private Sub OnGetCustomerNotesOperationCompleted(ByVal arg As Object)
            ' The subscriber check comes before the cast, so no event-args object is built when
            ' nobody listens.
            If (Not (Me.GetCustomerNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply is not unpacked here. It travels inside Results, and the
                ' GetCustomerNotesCompletedEventArgs type decides how subscribers read it.
                RaiseEvent GetCustomerNotesCompleted(Me, New GetCustomerNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/AppendCustomerNotes", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function AppendCustomerNotes(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal AppendCustomerNotesRequest As AppendCustomerNotesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> AppendCustomerNotesResponse
            ' Because of the SoapHeader attribute, the value held by the ApiAuthenticationValue
            ' member at this moment is written into the envelope header. Changing that member
            ' therefore affects every later call made on this instance.
            Dim results() As Object = Me.Invoke("AppendCustomerNotes", New Object() {AppendCustomerNotesRequest})
            ' If the reply deserializes to a type other than AppendCustomerNotesResponse, the cast
            ' throws InvalidCastException. A Nothing entry passes through as Nothing.
            Return CType(results(0),AppendCustomerNotesResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AppendCustomerNotesAsync(ByVal AppendCustomerNotesRequest As AppendCustomerNotesRequest)
            ' Equivalent to calling the two-argument overload with Nothing. The outcome still
            ' arrives only through the AppendCustomerNotesCompleted event, never as a return
            ' value.
            Me.AppendCustomerNotesAsync(AppendCustomerNotesRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AppendCustomerNotesAsync(ByVal AppendCustomerNotesRequest As AppendCustomerNotesRequest, ByVal userState As Object)
            ' Each operation has its own callback field, so every completion is routed to the
            ' matching handler and event rather than a shared one.
            If (Me.AppendCustomerNotesOperationCompleted Is Nothing) Then
                Me.AppendCustomerNotesOperationCompleted = AddressOf Me.OnAppendCustomerNotesOperationCompleted
            End If
            ' The single request object is wrapped in a one-element array because bare style maps
            ' that one parameter directly onto the SOAP body element. userState is stored with the
            ' pending call and handed back unchanged.
            Me.InvokeAsync("AppendCustomerNotes", New Object() {AppendCustomerNotesRequest}, Me.AppendCustomerNotesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured when AppendCustomerNotesAsync was called, not on the
        ''' background thread that read the reply.
        ''' </summary>
        Private Sub OnAppendCustomerNotesOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendCustomerNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When Error is set, Results should not be relied on. Subscribers must check Error
                ' and Cancelled before reading the reply from these event args.
                RaiseEvent AppendCustomerNotesCompleted(Me, New AppendCustomerNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetVolumes", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetVolumes(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetVolumesRequest As GetVolumesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetVolumesResponse
            ' Invoke uses the Url, Timeout and credentials configured on the base class. If
            ' Timeout elapses before the GetVolumes reply arrives, a WebException is thrown from
            ' this line.
            Dim results() As Object = Me.Invoke("GetVolumes", New Object() {GetVolumesRequest})
            ' Returns the GetVolumesResponse element exactly as deserialized; no fields are
            ' checked or defaulted here.
            Return CType(results(0),GetVolumesResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVolumesAsync(ByVal GetVolumesRequest As GetVolumesRequest)
            ' Overload without a correlation token; its results come through GetVolumesCompleted
            ' with UserState set to Nothing.
            Me.GetVolumesAsync(GetVolumesRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVolumesAsync(ByVal GetVolumesRequest As GetVolumesRequest, ByVal userState As Object)
            ' Check-then-assign of the cached delegate. After the first GetVolumesAsync call, the
            ' field is never reset by this code.
            If (Me.GetVolumesOperationCompleted Is Nothing) Then
                Me.GetVolumesOperationCompleted = AddressOf Me.OnGetVolumesOperationCompleted
            End If
            ' Any object can serve as userState. Keeping it distinct per call lets CancelAsync
            ' target this particular GetVolumes request and lets the handler match the reply to
            ' its request.
            Me.InvokeAsync("GetVolumes", New Object() {GetVolumesRequest}, Me.GetVolumesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base-class completion for GetVolumes into the public GetVolumesCompleted
        ''' event.
        ''' </summary>
        Private Sub OnGetVolumesOperationCompleted(ByVal arg As Object)
            ' With no subscribers, the volumes reply fetched in the background is discarded.
            If (Not (Me.GetVolumesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the raw Results array; the reply is cast to
                ' GetVolumesResponse only when a subscriber reads it through that type.
                RaiseEvent GetVolumesCompleted(Me, New GetVolumesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetRealTimeCommissions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetRealTimeCommissions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetRealTimeCommissionsRequest As GetRealTimeCommissionsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetRealTimeCommissionsResponse
            ' The synchronous form ties up the calling thread for the full network round trip.
            ' GetRealTimeCommissionsAsync avoids blocking a UI thread.
            Dim results() As Object = Me.Invoke("GetRealTimeCommissions", New Object() {GetRealTimeCommissionsRequest})
            ' The cast is the only check on the reply's type; a mismatched element fails here with
            ' InvalidCastException.
            Return CType(results(0),GetRealTimeCommissionsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRealTimeCommissionsAsync(ByVal GetRealTimeCommissionsRequest As GetRealTimeCommissionsRequest)
            ' Delegates with Nothing state, so cancelling this specific request by token is not
            ' possible.
            Me.GetRealTimeCommissionsAsync(GetRealTimeCommissionsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRealTimeCommissionsAsync(ByVal GetRealTimeCommissionsRequest As GetRealTimeCommissionsRequest, ByVal userState As Object)
            ' The delegate points at OnGetRealTimeCommissionsOperationCompleted. Reusing it keeps
            ' every GetRealTimeCommissions completion on the same handler.
            If (Me.GetRealTimeCommissionsOperationCompleted Is Nothing) Then
                Me.GetRealTimeCommissionsOperationCompleted = AddressOf Me.OnGetRealTimeCommissionsOperationCompleted
            End If
            ' The operation name given here must match the synchronous GetRealTimeCommissions
            ' method, because InvokeAsync reads that method's SOAP attributes to build the
            ' request.
            Me.InvokeAsync("GetRealTimeCommissions", New Object() {GetRealTimeCommissionsRequest}, Me.GetRealTimeCommissionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Also runs for cancelled calls: after CancelAsync with this call's userState, the event
        ''' still fires with Cancelled set to true.
        ''' </summary>
        Private Sub OnGetRealTimeCommissionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRealTimeCommissionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState passed to GetRealTimeCommissionsAsync comes back here, untouched,
                ' as UserState.
                RaiseEvent GetRealTimeCommissionsCompleted(Me, New GetRealTimeCommissionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetRealTimeCommissionDetail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetRealTimeCommissionDetail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetRealTimeCommissionDetailRequest As GetRealTimeCommissionDetailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetRealTimeCommissionDetailResponse
            ' Sends GetRealTimeCommissionDetailRequest as the whole body and waits for the reply.
            ' Exceptions from the transport or a SOAP fault propagate unchanged to the caller.
            Dim results() As Object = Me.Invoke("GetRealTimeCommissionDetail", New Object() {GetRealTimeCommissionDetailRequest})
            ' Casts to GetRealTimeCommissionDetailResponse; a Nothing reply element yields Nothing
            ' rather than an exception.
            Return CType(results(0),GetRealTimeCommissionDetailResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRealTimeCommissionDetailAsync(ByVal GetRealTimeCommissionDetailRequest As GetRealTimeCommissionDetailRequest)
            ' Shortcut that starts the detail request with no user state attached.
            Me.GetRealTimeCommissionDetailAsync(GetRealTimeCommissionDetailRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRealTimeCommissionDetailAsync(ByVal GetRealTimeCommissionDetailRequest As GetRealTimeCommissionDetailRequest, ByVal userState As Object)
            ' Lazily creates the completion delegate for commission detail calls so InvokeAsync
            ' always receives a non-Nothing callback.
            If (Me.GetRealTimeCommissionDetailOperationCompleted Is Nothing) Then
                Me.GetRealTimeCommissionDetailOperationCompleted = AddressOf Me.OnGetRealTimeCommissionDetailOperationCompleted
            End If
            ' Starts the background request; any exception during sending or parsing is captured
            ' into Error and not thrown from this call.
            Me.InvokeAsync("GetRealTimeCommissionDetail", New Object() {GetRealTimeCommissionDetailRequest}, Me.GetRealTimeCommissionDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes commission detail completions to GetRealTimeCommissionDetailCompleted.
        ''' </summary>
        Private Sub OnGetRealTimeCommissionDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRealTimeCommissionDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded as-is, so a failed call still
                ' reaches subscribers with its exception attached.
                RaiseEvent GetRealTimeCommissionDetailCompleted(Me, New GetRealTimeCommissionDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetRankQualifications", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetRankQualifications(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetRankQualificationsRequest As GetRankQualificationsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetRankQualificationsResponse
            ' Blocking rank qualification lookup; the SOAP action sent is the address in the
            ' attribute above, not derived from the URL.
            Dim results() As Object = Me.Invoke("GetRankQualifications", New Object() {GetRankQualificationsRequest})
            ' Returns the GetRankQualificationsResponse object, or throws InvalidCastException if
            ' the reply is of another type.
            Return CType(results(0),GetRankQualificationsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRankQualificationsAsync(ByVal GetRankQualificationsRequest As GetRankQualificationsRequest)
            ' Forwards with Nothing, the same as passing no correlation token.
            Me.GetRankQualificationsAsync(GetRankQualificationsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRankQualificationsAsync(ByVal GetRankQualificationsRequest As GetRankQualificationsRequest, ByVal userState As Object)
            ' Reuses a single callback per proxy instance for all rank qualification requests.
            If (Me.GetRankQualificationsOperationCompleted Is Nothing) Then
                Me.GetRankQualificationsOperationCompleted = AddressOf Me.OnGetRankQualificationsOperationCompleted
            End If
            ' The request, cached callback and userState are handed to the base class, which
            ' tracks the pending call until it completes or is cancelled.
            Me.InvokeAsync("GetRankQualifications", New Object() {GetRankQualificationsRequest}, Me.GetRankQualificationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for rank qualification lookups.
        ''' </summary>
        Private Sub OnGetRankQualificationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRankQualificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds GetRankQualificationsCompletedEventArgs from the base-class values and
                ' raises the event with this proxy as sender.
                RaiseEvent GetRankQualificationsCompleted(Me, New GetRankQualificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetQualificationOverrides", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetQualificationOverrides(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetQualificationOverridesRequest As GetQualificationOverridesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetQualitificationOverridesResponse
            ' The request type is GetQualificationOverridesRequest, but the reply type is spelled
            ' GetQualitificationOverridesResponse. Both names must be kept as they are for the
            ' signature to match.
            Dim results() As Object = Me.Invoke("GetQualificationOverrides", New Object() {GetQualificationOverridesRequest})
            ' The cast target must be that same GetQualitificationOverridesResponse type, or every
            ' call fails with InvalidCastException.
            Return CType(results(0),GetQualitificationOverridesResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetQualificationOverridesAsync(ByVal GetQualificationOverridesRequest As GetQualificationOverridesRequest)
            ' No-state overload for listing qualification overrides.
            Me.GetQualificationOverridesAsync(GetQualificationOverridesRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetQualificationOverridesAsync(ByVal GetQualificationOverridesRequest As GetQualificationOverridesRequest, ByVal userState As Object)
            ' Delegate caching for GetQualificationOverrides follows the same one-time setup as
            ' the other operations.
            If (Me.GetQualificationOverridesOperationCompleted Is Nothing) Then
                Me.GetQualificationOverridesOperationCompleted = AddressOf Me.OnGetQualificationOverridesOperationCompleted
            End If
            ' The operation string GetQualificationOverrides names the proxy method, not the reply
            ' type, so the spelling differences in type names do not matter here.
            Me.InvokeAsync("GetQualificationOverrides", New Object() {GetQualificationOverridesRequest}, Me.GetQualificationOverridesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler that surfaces override-list results through GetQualificationOverridesCompleted.
        ''' </summary>
        Private Sub OnGetQualificationOverridesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetQualificationOverridesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the GetQualitificationOverridesResponse object, and the
                ' event args expose it to subscribers.
                RaiseEvent GetQualificationOverridesCompleted(Me, New GetQualificationOverridesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/SetQualificationOverride", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function SetQualificationOverride(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal SetQualificationOverrideRequest As SetQualificationOverrideRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> SetQualificationOverrideResponse
            ' Write operation. A timeout or connection failure raised here does not show whether
            ' the server applied the override before the failure.
            Dim results() As Object = Me.Invoke("SetQualificationOverride", New Object() {SetQualificationOverrideRequest})
            ' Returns the server's SetQualificationOverrideResponse once the write has been
            ' answered.
            Return CType(results(0),SetQualificationOverrideResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetQualificationOverrideAsync(ByVal SetQualificationOverrideRequest As SetQualificationOverrideRequest)
            ' Fires off the write without a correlation token.
            Me.SetQualificationOverrideAsync(SetQualificationOverrideRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetQualificationOverrideAsync(ByVal SetQualificationOverrideRequest As SetQualificationOverrideRequest, ByVal userState As Object)
            ' The callback field for SetQualificationOverride is filled once and then reused for
            ' every later call.
            If (Me.SetQualificationOverrideOperationCompleted Is Nothing) Then
                Me.SetQualificationOverrideOperationCompleted = AddressOf Me.OnSetQualificationOverrideOperationCompleted
            End If
            ' Because the call returns immediately, the caller learns whether the override was
            ' stored only in SetQualificationOverrideCompleted.
            Me.InvokeAsync("SetQualificationOverride", New Object() {SetQualificationOverrideRequest}, Me.SetQualificationOverrideOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for override writes.
        ''' </summary>
        Private Sub OnSetQualificationOverrideOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetQualificationOverrideCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A non-Nothing Error here means the outcome of the write is unknown to the
                ' caller.
                RaiseEvent SetQualificationOverrideCompleted(Me, New SetQualificationOverrideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/DeleteQualificationOverride", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function DeleteQualificationOverride(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal DeleteQualificationOverrideRequest As DeleteQualificationOverrideRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> DeleteQualificationOverrideResponse
            ' Blocking delete of a qualification override; the request object alone identifies
            ' what the server should remove.
            Dim results() As Object = Me.Invoke("DeleteQualificationOverride", New Object() {DeleteQualificationOverrideRequest})
            ' The DeleteQualificationOverrideResponse is returned as received, with no
            ' interpretation in this method.
            Return CType(results(0),DeleteQualificationOverrideResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteQualificationOverrideAsync(ByVal DeleteQualificationOverrideRequest As DeleteQualificationOverrideRequest)
            ' Starts the delete with Nothing as state.
            Me.DeleteQualificationOverrideAsync(DeleteQualificationOverrideRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteQualificationOverrideAsync(ByVal DeleteQualificationOverrideRequest As DeleteQualificationOverrideRequest, ByVal userState As Object)
            ' Ensures the delete completion callback exists before the first asynchronous delete.
            If (Me.DeleteQualificationOverrideOperationCompleted Is Nothing) Then
                Me.DeleteQualificationOverrideOperationCompleted = AddressOf Me.OnDeleteQualificationOverrideOperationCompleted
            End If
            ' Hands the delete to the base class; repeated calls each send their own request.
            Me.InvokeAsync("DeleteQualificationOverride", New Object() {DeleteQualificationOverrideRequest}, Me.DeleteQualificationOverrideOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteQualificationOverrideCompleted for finished deletes.
        ''' </summary>
        Private Sub OnDeleteQualificationOverrideOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteQualificationOverrideCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the caller aborted this delete through CancelAsync with
                ' its userState.
                RaiseEvent DeleteQualificationOverrideCompleted(Me, New DeleteQualificationOverrideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/AdjustInventory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function AdjustInventory(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal AdjustInventoryRequest As AdjustInventoryRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> AdjustInventoryResponse
            ' Blocking inventory adjustment. Calling this twice with the same request sends two
            ' separate SOAP calls, and nothing here prevents a repeat.
            Dim results() As Object = Me.Invoke("AdjustInventory", New Object() {AdjustInventoryRequest})
            ' Returns the AdjustInventoryResponse describing the server's answer.
            Return CType(results(0),AdjustInventoryResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AdjustInventoryAsync(ByVal AdjustInventoryRequest As AdjustInventoryRequest)
            ' No-state form of the asynchronous inventory adjustment.
            Me.AdjustInventoryAsync(AdjustInventoryRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AdjustInventoryAsync(ByVal AdjustInventoryRequest As AdjustInventoryRequest, ByVal userState As Object)
            ' One cached callback serves all AdjustInventory completions on this instance.
            If (Me.AdjustInventoryOperationCompleted Is Nothing) Then
                Me.AdjustInventoryOperationCompleted = AddressOf Me.OnAdjustInventoryOperationCompleted
            End If
            ' userState lets the handler tell overlapping adjustments apart.
            Me.InvokeAsync("AdjustInventory", New Object() {AdjustInventoryRequest}, Me.AdjustInventoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for inventory adjustments.
        ''' </summary>
        Private Sub OnAdjustInventoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.AdjustInventoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the captured context with this proxy as sender.
                RaiseEvent AdjustInventoryCompleted(Me, New AdjustInventoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCustomerSite", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCustomerSite(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCustomerSiteRequest As GetCustomerSiteRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCustomerSiteResponse
            ' Blocking fetch of a customer site, sent with the same authentication header as every
            ' other operation.
            Dim results() As Object = Me.Invoke("GetCustomerSite", New Object() {GetCustomerSiteRequest})
            ' Returns the deserialized GetCustomerSiteResponse.
            Return CType(results(0),GetCustomerSiteResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomerSiteAsync(ByVal GetCustomerSiteRequest As GetCustomerSiteRequest)
            ' Forwards to the two-argument overload with no state.
            Me.GetCustomerSiteAsync(GetCustomerSiteRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomerSiteAsync(ByVal GetCustomerSiteRequest As GetCustomerSiteRequest, ByVal userState As Object)
            ' The delegate field is Nothing only before the first GetCustomerSiteAsync call on
            ' this instance.
            If (Me.GetCustomerSiteOperationCompleted Is Nothing) Then
                Me.GetCustomerSiteOperationCompleted = AddressOf Me.OnGetCustomerSiteOperationCompleted
            End If
            ' Queues the site lookup in the background and returns immediately.
            Me.InvokeAsync("GetCustomerSite", New Object() {GetCustomerSiteRequest}, Me.GetCustomerSiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler that turns the base-class callback into GetCustomerSiteCompleted.
        ''' </summary>
        Private Sub OnGetCustomerSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion values unchanged into GetCustomerSiteCompletedEventArgs.
                RaiseEvent GetCustomerSiteCompleted(Me, New GetCustomerSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/GetCustomerExtended", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetCustomerExtended(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal GetCustomerExtendedRequest As GetCustomerExtendedRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> GetCustomerExtendedResponse
            ' Blocking read of extended customer data; failures surface as exceptions and are not
            ' returned as values.
            Dim results() As Object = Me.Invoke("GetCustomerExtended", New Object() {GetCustomerExtendedRequest})
            ' The cast expects GetCustomerExtendedResponse.
            Return CType(results(0),GetCustomerExtendedResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomerExtendedAsync(ByVal GetCustomerExtendedRequest As GetCustomerExtendedRequest)
            ' No-state overload for reading extended customer data.
            Me.GetCustomerExtendedAsync(GetCustomerExtendedRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomerExtendedAsync(ByVal GetCustomerExtendedRequest As GetCustomerExtendedRequest, ByVal userState As Object)
            ' Caches the callback for GetCustomerExtended completions.
            If (Me.GetCustomerExtendedOperationCompleted Is Nothing) Then
                Me.GetCustomerExtendedOperationCompleted = AddressOf Me.OnGetCustomerExtendedOperationCompleted
            End If
            ' The result arrives later through GetCustomerExtendedCompleted.
            Me.InvokeAsync("GetCustomerExtended", New Object() {GetCustomerExtendedRequest}, Me.GetCustomerExtendedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for extended customer reads.
        ''' </summary>
        Private Sub OnGetCustomerExtendedOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerExtendedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a subscriber match this reply to the request that started it.
                RaiseEvent GetCustomerExtendedCompleted(Me, New GetCustomerExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/CreateCustomerExtended", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CreateCustomerExtended(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal CreateCustomerExtendedRequest As CreateCustomerExtendedRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> CreateCustomerExtendedResponse
            ' Creates an extended customer record. Repeating the call after an unclear failure
            ' sends another create request.
            Dim results() As Object = Me.Invoke("CreateCustomerExtended", New Object() {CreateCustomerExtendedRequest})
            ' Returns the CreateCustomerExtendedResponse from the server.
            Return CType(results(0),CreateCustomerExtendedResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateCustomerExtendedAsync(ByVal CreateCustomerExtendedRequest As CreateCustomerExtendedRequest)
            ' No-state overload for creating an extended customer record.
            Me.CreateCustomerExtendedAsync(CreateCustomerExtendedRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateCustomerExtendedAsync(ByVal CreateCustomerExtendedRequest As CreateCustomerExtendedRequest, ByVal userState As Object)
            ' The create callback is built once per proxy instance.
            If (Me.CreateCustomerExtendedOperationCompleted Is Nothing) Then
                Me.CreateCustomerExtendedOperationCompleted = AddressOf Me.OnCreateCustomerExtendedOperationCompleted
            End If
            ' Starts the create in the background with the cached callback and the caller's token.
            Me.InvokeAsync("CreateCustomerExtended", New Object() {CreateCustomerExtendedRequest}, Me.CreateCustomerExtendedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes create completions to CreateCustomerExtendedCompleted.
        ''' </summary>
        Private Sub OnCreateCustomerExtendedOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateCustomerExtendedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When Error is set, the event still fires, and subscribers must inspect it before
                ' trusting any reply.
                RaiseEvent CreateCustomerExtendedCompleted(Me, New CreateCustomerExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.solnenia.com/UpdateCustomerExtended", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateCustomerExtended(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> ByVal UpdateCustomerExtendedRequest As UpdateCustomerExtendedRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.solnenia.com/")> UpdateCustomerExtendedResponse
            ' Blocking update of an extended customer record, using the same bare, literal
            ' envelope as the create call.
            Dim results() As Object = Me.Invoke("UpdateCustomerExtended", New Object() {UpdateCustomerExtendedRequest})
            ' Returns the UpdateCustomerExtendedResponse as deserialized.
            Return CType(results(0),UpdateCustomerExtendedResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateCustomerExtendedAsync(ByVal UpdateCustomerExtendedRequest As UpdateCustomerExtendedRequest)
            ' Starts the update with Nothing as state.
            Me.UpdateCustomerExtendedAsync(UpdateCustomerExtendedRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateCustomerExtendedAsync(ByVal UpdateCustomerExtendedRequest As UpdateCustomerExtendedRequest, ByVal userState As Object)
            ' Checks whether the update callback delegate has been created yet.
            If (Me.UpdateCustomerExtendedOperationCompleted Is Nothing) Then
                ' Binds the callback to OnUpdateCustomerExtendedOperationCompleted, which raises
                ' the update's completion event.
                Me.UpdateCustomerExtendedOperationCompleted = AddressOf Me.OnUpdateCustomerExtendedOperationCompleted
            End If
            ' Hands the update to the base class and returns without waiting for the server.
            Me.InvokeAsync("UpdateCustomerExtended", New Object() {UpdateCustomerExtendedRequest}, Me.UpdateCustomerExtendedOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
