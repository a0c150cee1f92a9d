' Exposes remote SOAP operations as client methods on the proxy, most in a blocking form and an
' event-based asynchronous form. The blocking function passes its request object to the base class
' Invoke. Invoke serializes the object as the bare SOAP body, adds the authentication header and
' returns the reply, which is cast back from the first result slot. Each asynchronous pair funnels
' into a two-argument overload that lazily creates a per-operation completion delegate and calls
' InvokeAsync. When the reply arrives, the matching private handler unpacks the result and raises
' the public Completed event if a handler is attached. The delegate fields and event backing
' fields are per-instance state shared by every call of the same operation on one proxy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ExigoApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub OptInPushNotificationAsync(ByVal optInPushNotificationRequest As OptInPushNotificationRequest)
        ' Passing Nothing as userState means the completion event reports UserState as Nothing, so
        ' a handler cannot tell apart overlapping calls made through this overload.
        Me.OptInPushNotificationAsync(optInPushNotificationRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OptInPushNotificationAsync(ByVal optInPushNotificationRequest As OptInPushNotificationRequest, ByVal userState As Object)
        ' The completion delegate is built only on the first asynchronous call and then kept in
        ' the field, so later calls reuse the same delegate instead of allocating a new one.
        If (Me.OptInPushNotificationOperationCompleted Is Nothing) Then
            Me.OptInPushNotificationOperationCompleted = AddressOf Me.OnOptInPushNotificationOperationCompleted
        End If
        ' Returns once the request is started, and the reply comes back only through
        ' OptInPushNotificationCompleted. The base class uses the operation name string to find
        ' the proxy method whose SOAP attributes describe the message, so the string must match
        ' that method's name exactly.
        Me.InvokeAsync("OptInPushNotification", New Object() {optInPushNotificationRequest}, Me.OptInPushNotificationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this back after the call finishes, on the synchronization context that
    ''' was current when InvokeAsync was called, so handlers attached from a UI thread run on that
    ''' thread.
    ''' </summary>
    Private Sub OnOptInPushNotificationOperationCompleted(ByVal arg As Object)
        ' OptInPushNotificationCompletedEvent is the hidden backing field Visual Basic creates for
        ' the event. It is Nothing while no handler is attached, and then the reply, including any
        ' error, is discarded without notice.
        If (Not (Me.OptInPushNotificationCompletedEvent) Is Nothing) Then
            ' The callback signature takes Object, so this cast restores the
            ' InvokeCompletedEventArgs that the base class hands over.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. When Error is
            ' set or Cancelled is True, Results may hold no response, so handlers should check
            ' those two first.
            RaiseEvent OptInPushNotificationCompleted(Me, New OptInPushNotificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/OptInSms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function OptInSms(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal OptInSmsRequest As OptInSmsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> OptInSmsResponse
        ' Blocks until the reply arrives. Because of the bare parameter style, the request object
        ' is written directly as the body element with no wrapper named after the operation. The
        ' value of the ApiAuthenticationValue member goes into the SOAP header. A SOAP fault from
        ' the server is thrown here as a SoapException rather than returned.
        Dim results() As Object = Me.Invoke("OptInSms", New Object() {OptInSmsRequest})
        ' Invoke returns one slot for the return value followed by one for each ByRef parameter.
        ' With none here, the array has a single element, so index 0 is the response. If that slot
        ' is Nothing, CType yields Nothing rather than throwing.
        Return CType(results(0),OptInSmsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub OptInSmsAsync(ByVal OptInSmsRequest As OptInSmsRequest)
        ' Same as calling the two-argument form with no state object.
        Me.OptInSmsAsync(OptInSmsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OptInSmsAsync(ByVal OptInSmsRequest As OptInSmsRequest, ByVal userState As Object)
        ' Checking the field first means the AddressOf delegate is created once per proxy instance
        ' rather than on every call.
        If (Me.OptInSmsOperationCompleted Is Nothing) Then
            Me.OptInSmsOperationCompleted = AddressOf Me.OnOptInSmsOperationCompleted
        End If
        ' userState travels with the call and comes back in the event args. It is also the key the
        ' base class's CancelAsync uses to cancel this particular pending call.
        Me.InvokeAsync("OptInSms", New Object() {OptInSmsRequest}, Me.OptInSmsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles completion of OptInSmsAsync calls only. Each operation has its own handler so that
    ''' the matching typed event args class is built.
    ''' </summary>
    Private Sub OnOptInSmsOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the response is dropped. Attach handlers before calling
        ' OptInSmsAsync, because a reply that lands before a handler is attached is not replayed.
        If (Not (Me.OptInSmsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Example: two OptInSmsAsync calls with states A and B each raise OptInSmsCompleted
            ' once. One event carries A in UserState and the other carries B, in whatever order
            ' the replies arrive.
            RaiseEvent OptInSmsCompleted(Me, New OptInSmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/OptOutEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function OptOutEmail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal OptOutEmailRequest As OptOutEmailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> OptOutEmailResponse
        ' The header is read from this instance's ApiAuthenticationValue member at call time, so
        ' that member must be set before calling. The message is literal document style, so the
        ' request object's XML serialization is sent as-is.
        Dim results() As Object = Me.Invoke("OptOutEmail", New Object() {OptOutEmailRequest})
        ' The declared return type tells the serializer which class to build from the reply body,
        ' so the object in slot 0 matches this cast.
        Return CType(results(0),OptOutEmailResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub OptOutEmailAsync(ByVal OptOutEmailRequest As OptOutEmailRequest)
        ' Forwards with a Nothing state, which leaves the completion event without a way to
        ' identify this call.
        Me.OptOutEmailAsync(OptOutEmailRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OptOutEmailAsync(ByVal OptOutEmailRequest As OptOutEmailRequest, ByVal userState As Object)
        ' The lazy setup keeps one delegate for all OptOutEmailAsync calls on this instance.
        ' Concurrent calls share that delegate and are told apart only by userState.
        If (Me.OptOutEmailOperationCompleted Is Nothing) Then
            Me.OptOutEmailOperationCompleted = AddressOf Me.OnOptOutEmailOperationCompleted
        End If
        ' Starts the request without waiting for it. Failures such as network errors or faults
        ' arrive later in the Error property of the event args instead of being thrown here.
        Me.InvokeAsync("OptOutEmail", New Object() {OptOutEmailRequest}, Me.OptOutEmailOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges from the untyped base-class callback to the strongly typed OptOutEmailCompleted
    ''' event.
    ''' </summary>
    Private Sub OnOptOutEmailOperationCompleted(ByVal arg As Object)
        ' Testing the backing field avoids allocating event args when nobody is listening.
        If (Not (Me.OptOutEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Me is passed as sender, so one handler attached to several proxies can tell which
            ' proxy finished.
            RaiseEvent OptOutEmailCompleted(Me, New OptOutEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/OptOutPushNotification", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function OptOutPushNotification(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal optOutPushNotificationRequest As OptOutPushNotificationRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> OptOutPushNotificationResponse
        ' The synchronous form ties up the calling thread for the whole round trip. Prefer the
        ' Async pair on a UI thread.
        Dim results() As Object = Me.Invoke("OptOutPushNotification", New Object() {optOutPushNotificationRequest})
        ' Slot 0 holds the deserialized OptOutPushNotificationResponse, since this operation has
        ' no ByRef parameters that would add more slots.
        Return CType(results(0),OptOutPushNotificationResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub OptOutPushNotificationAsync(ByVal optOutPushNotificationRequest As OptOutPushNotificationRequest)
        ' Delegates to the state-taking overload with Nothing.
        Me.OptOutPushNotificationAsync(optOutPushNotificationRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OptOutPushNotificationAsync(ByVal optOutPushNotificationRequest As OptOutPushNotificationRequest, ByVal userState As Object)
        ' Assigned only when still Nothing, so the field never changes once set for this instance.
        If (Me.OptOutPushNotificationOperationCompleted Is Nothing) Then
            Me.OptOutPushNotificationOperationCompleted = AddressOf Me.OnOptOutPushNotificationOperationCompleted
        End If
        ' The request array has exactly one element because the bare style sends a single body
        ' part, which is the request object.
        Me.InvokeAsync("OptOutPushNotification", New Object() {optOutPushNotificationRequest}, Me.OptOutPushNotificationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked once per completed OptOutPushNotificationAsync call, whether it succeeded, failed or
    ''' was cancelled.
    ''' </summary>
    Private Sub OnOptOutPushNotificationOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, this method ends without side effects and the outcome is
        ' lost.
        If (Not (Me.OptOutPushNotificationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args receive the raw Results array and extract the response from it.
            RaiseEvent OptOutPushNotificationCompleted(Me, New OptOutPushNotificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/OptOutSms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function OptOutSms(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal OptOutSmsRequest As OptOutSmsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> OptOutSmsResponse
        ' Sends the request synchronously. An HTTP or SOAP failure propagates as an exception to
        ' the caller, so wrap this in error handling where the failure must be recovered.
        Dim results() As Object = Me.Invoke("OptOutSms", New Object() {OptOutSmsRequest})
        ' The single result slot is cast to OptOutSmsResponse. A missing body gives Nothing, which
        ' callers should test before use.
        Return CType(results(0),OptOutSmsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub OptOutSmsAsync(ByVal OptOutSmsRequest As OptOutSmsRequest)
        ' Shorthand overload with no state object.
        Me.OptOutSmsAsync(OptOutSmsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OptOutSmsAsync(ByVal OptOutSmsRequest As OptOutSmsRequest, ByVal userState As Object)
        ' The first asynchronous call creates the handler delegate, and every later call reuses
        ' it.
        If (Me.OptOutSmsOperationCompleted Is Nothing) Then
            Me.OptOutSmsOperationCompleted = AddressOf Me.OnOptOutSmsOperationCompleted
        End If
        ' The operation name and the callback must pair up: this delegate points at
        ' OnOptOutSmsOperationCompleted, which raises OptOutSmsCompleted.
        Me.InvokeAsync("OptOutSms", New Object() {OptOutSmsRequest}, Me.OptOutSmsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion for OptOutSmsAsync, posted through the context captured at call
    ''' time.
    ''' </summary>
    Private Sub OnOptOutSmsOperationCompleted(ByVal arg As Object)
        ' Nothing in this field means no subscribers, and then no event args object is created.
        If (Not (Me.OptOutSmsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when the call was stopped through CancelAsync with its userState
            ' before completing.
            RaiseEvent OptOutSmsCompleted(Me, New OptOutSmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/PlaceBinaryNode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function PlaceBinaryNode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal PlaceBinaryNodeRequest As PlaceBinaryNodeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> PlaceBinaryNodeResponse
        ' Blocks for the PlaceBinaryNode round trip. The ApiAuthenticationValue header and the
        ' bare body are added by the base class based on this method's attributes.
        Dim results() As Object = Me.Invoke("PlaceBinaryNode", New Object() {PlaceBinaryNodeRequest})
        ' Index 0 is the only entry, because the method has one return value and no ByRef
        ' parameters.
        Return CType(results(0),PlaceBinaryNodeResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PlaceBinaryNodeAsync(ByVal PlaceBinaryNodeRequest As PlaceBinaryNodeRequest)
        ' Supplies Nothing as userState.
        Me.PlaceBinaryNodeAsync(PlaceBinaryNodeRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PlaceBinaryNodeAsync(ByVal PlaceBinaryNodeRequest As PlaceBinaryNodeRequest, ByVal userState As Object)
        ' Keeping the delegate in a field avoids creating a new one on each PlaceBinaryNodeAsync
        ' call.
        If (Me.PlaceBinaryNodeOperationCompleted Is Nothing) Then
            Me.PlaceBinaryNodeOperationCompleted = AddressOf Me.OnPlaceBinaryNodeOperationCompleted
        End If
        ' The call is identified to the base class by the string PlaceBinaryNode, so renaming the
        ' method without changing this string breaks message lookup.
        Me.InvokeAsync("PlaceBinaryNode", New Object() {PlaceBinaryNodeRequest}, Me.PlaceBinaryNodeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped completion data into the PlaceBinaryNodeCompleted event.
    ''' </summary>
    Private Sub OnPlaceBinaryNodeOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is attached.
        If (Not (Me.PlaceBinaryNodeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is forwarded rather than thrown, so an unhandled failure here goes unnoticed
            ' unless a handler checks it.
            RaiseEvent PlaceBinaryNodeCompleted(Me, New PlaceBinaryNodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/PlaceEnrollerNode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function PlaceEnrollerNode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal PlaceEnrollerNodeRequest As PlaceEnrollerNodeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> PlaceEnrollerNodeResponse
        ' Synchronous call. If the server returns a SOAP fault, an exception is thrown and no
        ' response object is produced.
        Dim results() As Object = Me.Invoke("PlaceEnrollerNode", New Object() {PlaceEnrollerNodeRequest})
        ' The reply is deserialized from the declared return type, then taken from the single
        ' result slot.
        Return CType(results(0),PlaceEnrollerNodeResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PlaceEnrollerNodeAsync(ByVal PlaceEnrollerNodeRequest As PlaceEnrollerNodeRequest)
        ' Calls the overload below with no state.
        Me.PlaceEnrollerNodeAsync(PlaceEnrollerNodeRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PlaceEnrollerNodeAsync(ByVal PlaceEnrollerNodeRequest As PlaceEnrollerNodeRequest, ByVal userState As Object)
        ' Lazy creation ties one delegate to this proxy instance for all PlaceEnrollerNodeAsync
        ' calls.
        If (Me.PlaceEnrollerNodeOperationCompleted Is Nothing) Then
            Me.PlaceEnrollerNodeOperationCompleted = AddressOf Me.OnPlaceEnrollerNodeOperationCompleted
        End If
        ' A non-null userState should be unique among pending calls on this proxy, since the base
        ' class tracks pending calls by that object.
        Me.InvokeAsync("PlaceEnrollerNode", New Object() {PlaceEnrollerNodeRequest}, Me.PlaceEnrollerNodeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for PlaceEnrollerNodeAsync.
    ''' </summary>
    Private Sub OnPlaceEnrollerNodeOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is listening.
        If (Not (Me.PlaceEnrollerNodeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler gets the proxy as sender and the typed args carrying the result or the
            ' error.
            RaiseEvent PlaceEnrollerNodeCompleted(Me, New PlaceEnrollerNodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/PlaceMatrixNode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function PlaceMatrixNode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal PlaceMatrixNodeRequest As PlaceMatrixNodeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> PlaceMatrixNodeResponse
        ' Sends PlaceMatrixNode and waits for the reply on the calling thread.
        Dim results() As Object = Me.Invoke("PlaceMatrixNode", New Object() {PlaceMatrixNodeRequest})
        ' The one-element results array yields the response at index 0.
        Return CType(results(0),PlaceMatrixNodeResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PlaceMatrixNodeAsync(ByVal PlaceMatrixNodeRequest As PlaceMatrixNodeRequest)
        ' No-state overload.
        Me.PlaceMatrixNodeAsync(PlaceMatrixNodeRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PlaceMatrixNodeAsync(ByVal PlaceMatrixNodeRequest As PlaceMatrixNodeRequest, ByVal userState As Object)
        ' Created on first use only.
        If (Me.PlaceMatrixNodeOperationCompleted Is Nothing) Then
            Me.PlaceMatrixNodeOperationCompleted = AddressOf Me.OnPlaceMatrixNodeOperationCompleted
        End If
        ' The base class runs the request in the background and later invokes the delegate with
        ' the outcome.
        Me.InvokeAsync("PlaceMatrixNode", New Object() {PlaceMatrixNodeRequest}, Me.PlaceMatrixNodeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises PlaceMatrixNodeCompleted on the context captured when the call started.
    ''' </summary>
    Private Sub OnPlaceMatrixNodeOperationCompleted(ByVal arg As Object)
        ' Nothing here means no handler, so the completion is ignored.
        If (Not (Me.PlaceMatrixNodeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets the handler match this event to the PlaceMatrixNodeAsync call that
            ' started it.
            RaiseEvent PlaceMatrixNodeCompleted(Me, New PlaceMatrixNodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/PlaceStackNode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function PlaceStackNode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal PlaceStackNodeRequest As PlaceStackNodeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> PlaceStackNodeResponse
        ' Blocking call for PlaceStackNode. Faults surface as exceptions, and there is no partial
        ' result.
        Dim results() As Object = Me.Invoke("PlaceStackNode", New Object() {PlaceStackNodeRequest})
        ' Returns the deserialized response from slot 0.
        Return CType(results(0),PlaceStackNodeResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PlaceStackNodeAsync(ByVal PlaceStackNodeRequest As PlaceStackNodeRequest)
        ' Forwards with userState Nothing.
        Me.PlaceStackNodeAsync(PlaceStackNodeRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PlaceStackNodeAsync(ByVal PlaceStackNodeRequest As PlaceStackNodeRequest, ByVal userState As Object)
        ' The guard prevents rebuilding the delegate on each call.
        If (Me.PlaceStackNodeOperationCompleted Is Nothing) Then
            Me.PlaceStackNodeOperationCompleted = AddressOf Me.OnPlaceStackNodeOperationCompleted
        End If
        ' Returns immediately. Subscribe to PlaceStackNodeCompleted to receive the result.
        Me.InvokeAsync("PlaceStackNode", New Object() {PlaceStackNodeRequest}, Me.PlaceStackNodeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after a PlaceStackNodeAsync call ends in any way.
    ''' </summary>
    Private Sub OnPlaceStackNodeOperationCompleted(ByVal arg As Object)
        ' Without subscribers, nothing is raised and nothing is reported.
        If (Not (Me.PlaceStackNodeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four completion values are forwarded so the handler sees success, failure or
            ' cancellation.
            RaiseEvent PlaceStackNodeCompleted(Me, New PlaceStackNodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/PlaceUniLevelNode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function PlaceUniLevelNode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal PlaceUniLevelNodeRequest As PlaceUniLevelNodeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> PlaceUniLevelNodeResponse
        ' Synchronous PlaceUniLevelNode call that waits for the full reply.
        Dim results() As Object = Me.Invoke("PlaceUniLevelNode", New Object() {PlaceUniLevelNodeRequest})
        ' The response class is built from the body element and taken from the sole result slot.
        Return CType(results(0),PlaceUniLevelNodeResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PlaceUniLevelNodeAsync(ByVal PlaceUniLevelNodeRequest As PlaceUniLevelNodeRequest)
        ' Same as the two-argument overload with no state.
        Me.PlaceUniLevelNodeAsync(PlaceUniLevelNodeRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PlaceUniLevelNodeAsync(ByVal PlaceUniLevelNodeRequest As PlaceUniLevelNodeRequest, ByVal userState As Object)
        ' The completion delegate is set once and kept for this proxy's lifetime.
        If (Me.PlaceUniLevelNodeOperationCompleted Is Nothing) Then
            Me.PlaceUniLevelNodeOperationCompleted = AddressOf Me.OnPlaceUniLevelNodeOperationCompleted
        End If
        ' Because the string PlaceUniLevelNode names the operation, it must match the method name
        ' exactly.
        Me.InvokeAsync("PlaceUniLevelNode", New Object() {PlaceUniLevelNodeRequest}, Me.PlaceUniLevelNodeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for PlaceUniLevelNodeAsync.
    ''' </summary>
    Private Sub OnPlaceUniLevelNodeOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.PlaceUniLevelNodeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args wrap the raw results for the handler.
            RaiseEvent PlaceUniLevelNodeCompleted(Me, New PlaceUniLevelNodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/RefreshSandbox", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function RefreshSandbox(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal RefreshSandboxRequest As RefreshSandboxRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> RefreshSandboxResponse
        ' Blocking RefreshSandbox call. The header and body layout come from this method's
        ' attributes.
        Dim results() As Object = Me.Invoke("RefreshSandbox", New Object() {RefreshSandboxRequest})
        ' Slot 0 holds the RefreshSandboxResponse, or Nothing if none was deserialized.
        Return CType(results(0),RefreshSandboxResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RefreshSandboxAsync(ByVal RefreshSandboxRequest As RefreshSandboxRequest)
        ' No-state convenience overload.
        Me.RefreshSandboxAsync(RefreshSandboxRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RefreshSandboxAsync(ByVal RefreshSandboxRequest As RefreshSandboxRequest, ByVal userState As Object)
        ' Lazily creates the delegate shared by all RefreshSandboxAsync calls on this instance.
        If (Me.RefreshSandboxOperationCompleted Is Nothing) Then
            Me.RefreshSandboxOperationCompleted = AddressOf Me.OnRefreshSandboxOperationCompleted
        End If
        ' Starts the call. The result and any error are delivered only through
        ' RefreshSandboxCompleted.
        Me.InvokeAsync("RefreshSandbox", New Object() {RefreshSandboxRequest}, Me.RefreshSandboxOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for completed RefreshSandboxAsync calls.
    ''' </summary>
    Private Sub OnRefreshSandboxOperationCompleted(ByVal arg As Object)
        ' The event is raised only when it has handlers.
        If (Not (Me.RefreshSandboxCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should read Error and Cancelled before the result.
            RaiseEvent RefreshSandboxCompleted(Me, New RefreshSandboxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/RemoveApiWhitelist", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function RemoveApiWhitelist(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal RemoveApiWhitelistRequest As RemoveApiWhitelistRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> RemoveApiWhitelistResponse
        ' Synchronous RemoveApiWhitelist call. An exception replaces the return value on a fault.
        Dim results() As Object = Me.Invoke("RemoveApiWhitelist", New Object() {RemoveApiWhitelistRequest})
        ' The single result is cast to RemoveApiWhitelistResponse.
        Return CType(results(0),RemoveApiWhitelistResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveApiWhitelistAsync(ByVal RemoveApiWhitelistRequest As RemoveApiWhitelistRequest)
        ' Passes Nothing for userState.
        Me.RemoveApiWhitelistAsync(RemoveApiWhitelistRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveApiWhitelistAsync(ByVal RemoveApiWhitelistRequest As RemoveApiWhitelistRequest, ByVal userState As Object)
        ' Creates the delegate once, on the first asynchronous use.
        If (Me.RemoveApiWhitelistOperationCompleted Is Nothing) Then
            Me.RemoveApiWhitelistOperationCompleted = AddressOf Me.OnRemoveApiWhitelistOperationCompleted
        End If
        ' The call completes later, through the delegate, on the captured context.
        Me.InvokeAsync("RemoveApiWhitelist", New Object() {RemoveApiWhitelistRequest}, Me.RemoveApiWhitelistOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles completion of RemoveApiWhitelistAsync.
    ''' </summary>
    Private Sub OnRemoveApiWhitelistOperationCompleted(ByVal arg As Object)
        ' Returns silently if no handler is attached.
        If (Not (Me.RemoveApiWhitelistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the proxy as sender and forwards the raw completion values.
            RaiseEvent RemoveApiWhitelistCompleted(Me, New RemoveApiWhitelistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/RemovePartyGuests", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function RemovePartyGuests(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal RemovePartyGuestsRequest As RemovePartyGuestsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> RemovePartyGuestsResponse
        ' Blocking RemovePartyGuests call, serialized as a bare body with the authentication
        ' header.
        Dim results() As Object = Me.Invoke("RemovePartyGuests", New Object() {RemovePartyGuestsRequest})
        ' Takes the response from index 0 of the one-element array.
        Return CType(results(0),RemovePartyGuestsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemovePartyGuestsAsync(ByVal RemovePartyGuestsRequest As RemovePartyGuestsRequest)
        ' No-state overload.
        Me.RemovePartyGuestsAsync(RemovePartyGuestsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemovePartyGuestsAsync(ByVal RemovePartyGuestsRequest As RemovePartyGuestsRequest, ByVal userState As Object)
        ' Guarded lazy creation of the completion delegate.
        If (Me.RemovePartyGuestsOperationCompleted Is Nothing) Then
            Me.RemovePartyGuestsOperationCompleted = AddressOf Me.OnRemovePartyGuestsOperationCompleted
        End If
        ' Non-blocking. The reply comes back through RemovePartyGuestsCompleted.
        Me.InvokeAsync("RemovePartyGuests", New Object() {RemovePartyGuestsRequest}, Me.RemovePartyGuestsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for RemovePartyGuestsAsync.
    ''' </summary>
    Private Sub OnRemovePartyGuestsOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no one is listening.
        If (Not (Me.RemovePartyGuestsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delivers results, error, cancellation flag and state to handlers.
            RaiseEvent RemovePartyGuestsCompleted(Me, New RemovePartyGuestsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SendEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SendEmail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SendEmailRequest As SendEmailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SendEmailResponse
        ' Synchronous SendEmail call. The calling thread waits until the reply or a fault
        ' exception arrives.
        Dim results() As Object = Me.Invoke("SendEmail", New Object() {SendEmailRequest})
        ' Returns the deserialized SendEmailResponse from the single result slot.
        Return CType(results(0),SendEmailResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SendEmailAsync(ByVal SendEmailRequest As SendEmailRequest)
        ' Forwards with no state object.
        Me.SendEmailAsync(SendEmailRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SendEmailAsync(ByVal SendEmailRequest As SendEmailRequest, ByVal userState As Object)
        ' One delegate per proxy instance, created on the first SendEmailAsync call.
        If (Me.SendEmailOperationCompleted Is Nothing) Then
            Me.SendEmailOperationCompleted = AddressOf Me.OnSendEmailOperationCompleted
        End If
        ' Starts the request. Any failure is reported later through the event's Error property.
        Me.InvokeAsync("SendEmail", New Object() {SendEmailRequest}, Me.SendEmailOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles completion of SendEmailAsync.
    ''' </summary>
    Private Sub OnSendEmailOperationCompleted(ByVal arg As Object)
        ' Nothing in the backing field means the outcome is dropped.
        If (Not (Me.SendEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion values in the typed args for SendEmailCompleted.
            RaiseEvent SendEmailCompleted(Me, New SendEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SendSms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SendSms(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SendSmsRequest As SendSmsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SendSmsResponse
        ' Blocking SendSms call using the same header and bare body rules as the other operations.
        Dim results() As Object = Me.Invoke("SendSms", New Object() {SendSmsRequest})
        ' Index 0 is the response, because there are no ByRef parameters adding slots.
        Return CType(results(0),SendSmsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SendSmsAsync(ByVal SendSmsRequest As SendSmsRequest)
        ' Calls the state-taking overload with Nothing.
        Me.SendSmsAsync(SendSmsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SendSmsAsync(ByVal SendSmsRequest As SendSmsRequest, ByVal userState As Object)
        ' Delegate set once, then reused for every SendSmsAsync call on this proxy.
        If (Me.SendSmsOperationCompleted Is Nothing) Then
            Me.SendSmsOperationCompleted = AddressOf Me.OnSendSmsOperationCompleted
        End If
        ' Returns at once. The matching SendSmsCompleted event carries this userState back.
        Me.InvokeAsync("SendSms", New Object() {SendSmsRequest}, Me.SendSmsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for SendSmsAsync.
    ''' </summary>
    Private Sub OnSendSmsOperationCompleted(ByVal arg As Object)
        ' The event is raised only if a handler exists.
        If (Not (Me.SendSmsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the proxy and the forwarded completion data to SendSmsCompleted handlers.
            RaiseEvent SendSmsCompleted(Me, New SendSmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
