' Option Strict Off permits implicit narrowing and late binding in this file, though every
' conversion below is an explicit CType. The partial ExigoApi class is a SOAP client proxy, and
' each remote operation follows one pattern. A blocking function sends a single request object
' through the base class's Invoke and casts the first result. Two Async overloads start the same
' call without blocking. The one-argument overload forwards Nothing as user state, and the
' two-argument overload lazily stores a completion delegate in a per-operation field before
' calling InvokeAsync. When the exchange ends, a private On...OperationCompleted handler converts
' the base class's InvokeCompletedEventArgs into a typed event-args object and raises the matching
' ...Completed event. Every call carries the SOAP header held in the member named
' ApiAuthenticationValue.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ExigoApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback handed to InvokeAsync for the ChargeGroupOrderCreditCardToken call; the
    ''' base class runs it once per call, whether the call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnChargeGroupOrderCreditCardTokenOperationCompleted(ByVal arg As Object)
        ' The hidden ...Event backing field is Nothing while no handler is attached, so this test
        ' skips the cast and the event-args allocation when nobody would receive them; RaiseEvent
        ' alone would be a silent no-op.
        If (Not (Me.ChargeGroupOrderCreditCardTokenCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs boxed as Object, so this narrowing
            ' CType succeeds for callbacks raised by InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four values are forwarded unchanged; a transport error or SOAP fault arrives in
            ' Error and is not thrown here, so handlers must check Error and Cancelled before
            ' reading any result.
            RaiseEvent ChargeGroupOrderCreditCardTokenCompleted(Me, New ChargeGroupOrderCreditCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateApiWhitelist", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateApiWhitelist(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateApiWhitelistRequest As CreateApiWhitelistRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateApiWhitelistResponse
        ' Invoke serializes the request as the entire SOAP body (Bare style, Literal use),
        ' attaches the ApiAuthenticationValue header, posts to Url and blocks until the reply. A
        ' SOAP fault is thrown as SoapException rather than returned.
        Dim results() As Object = Me.Invoke("CreateApiWhitelist", New Object() {CreateApiWhitelistRequest})
        ' Invoke returns the method's return value at index 0, followed by any out parameters;
        ' this operation has none, so only index 0 is read.
        Return CType(results(0),CreateApiWhitelistResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateApiWhitelistAsync(ByVal CreateApiWhitelistRequest As CreateApiWhitelistRequest)
        ' Forwarding Nothing as the user state means handlers of CreateApiWhitelistCompleted
        ' cannot tell this call from other calls started the same way.
        Me.CreateApiWhitelistAsync(CreateApiWhitelistRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateApiWhitelistAsync(ByVal CreateApiWhitelistRequest As CreateApiWhitelistRequest, ByVal userState As Object)
        ' The delegate is built on the first async call and cached in the field, so every later
        ' CreateApiWhitelistAsync call reuses the same callback instance.
        If (Me.CreateApiWhitelistOperationCompleted Is Nothing) Then
            Me.CreateApiWhitelistOperationCompleted = AddressOf Me.OnCreateApiWhitelistOperationCompleted
        End If
        ' InvokeAsync returns immediately; the callback later runs through the
        ' SynchronizationContext captured here, for example the UI thread in a Windows Forms app.
        ' Overlapping calls need distinct non-null userState values, or the base class rejects the
        ' second one.
        Me.InvokeAsync("CreateApiWhitelist", New Object() {CreateApiWhitelistRequest}, Me.CreateApiWhitelistOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives every CreateApiWhitelistAsync completion and republishes it as the strongly typed
    ''' CreateApiWhitelistCompleted event.
    ''' </summary>
    Private Sub OnCreateApiWhitelistOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateApiWhitelistCompletedEvent) Is Nothing) Then
            ' Results is the same Object array the synchronous path reads; when Error is set it
            ' should not be relied on.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Me is the sender, so one handler can serve several proxy instances; UserState is
            ' whatever object was given to the two-argument overload, or Nothing.
            RaiseEvent CreateApiWhitelistCompleted(Me, New CreateApiWhitelistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateAutoOrder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateAutoOrder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateAutoOrderRequest As UpdateAutoOrderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateAutoOrderResponse
        ' The request object is sent under the UpdateAutoOrder SOAP action together with the
        ' authentication header; network failures surface as WebException and server faults as
        ' SoapException.
        Dim results() As Object = Me.Invoke("UpdateAutoOrder", New Object() {UpdateAutoOrderRequest})
        ' Only the first slot is meaningful here; CType fails with InvalidCastException if the
        ' deserialized object is not an UpdateAutoOrderResponse.
        Return CType(results(0),UpdateAutoOrderResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateAutoOrderAsync(ByVal UpdateAutoOrderRequest As UpdateAutoOrderRequest)
        ' Convenience overload; completion is reported only through the UpdateAutoOrderCompleted
        ' event, never by a return value.
        Me.UpdateAutoOrderAsync(UpdateAutoOrderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateAutoOrderAsync(ByVal UpdateAutoOrderRequest As UpdateAutoOrderRequest, ByVal userState As Object)
        ' The test-then-assign runs each time, but only the first call allocates the delegate;
        ' after that the field keeps the same reference.
        If (Me.UpdateAutoOrderOperationCompleted Is Nothing) Then
            Me.UpdateAutoOrderOperationCompleted = AddressOf Me.OnUpdateAutoOrderOperationCompleted
        End If
        ' Uses the same operation name and single-element argument array as the synchronous
        ' UpdateAutoOrder, so both paths produce the same SOAP message.
        Me.InvokeAsync("UpdateAutoOrder", New Object() {UpdateAutoOrderRequest}, Me.UpdateAutoOrderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked by the base class after an UpdateAutoOrderAsync call finishes, once per started
    ''' call.
    ''' </summary>
    Private Sub OnUpdateAutoOrderOperationCompleted(ByVal arg As Object)
        ' Skips all work when no UpdateAutoOrderCompleted handler is attached, so completions with
        ' no listener are simply dropped.
        If (Not (Me.UpdateAutoOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the untyped Results array; the handler gets the response, any
            ' error, the cancellation flag and the caller's state in one object.
            RaiseEvent UpdateAutoOrderCompleted(Me, New UpdateAutoOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateAutoOrderDetail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateAutoOrderDetail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateAutoOrderDetailRequest As UpdateAutoOrderDetailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateAutoOrderDetailResponse
        ' UpdateAutoOrderDetail travels with the same authentication header and Bare body layout
        ' as the other operations; only the SOAP action and the request type differ.
        Dim results() As Object = Me.Invoke("UpdateAutoOrderDetail", New Object() {UpdateAutoOrderDetailRequest})
        ' With no out parameters the result array has one element, so index 0 is the
        ' UpdateAutoOrderDetailResponse.
        Return CType(results(0),UpdateAutoOrderDetailResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateAutoOrderDetailAsync(ByVal UpdateAutoOrderDetailRequest As UpdateAutoOrderDetailRequest)
        ' Delegates to the stateful overload so the delegate caching and the InvokeAsync call live
        ' in one place.
        Me.UpdateAutoOrderDetailAsync(UpdateAutoOrderDetailRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateAutoOrderDetailAsync(ByVal UpdateAutoOrderDetailRequest As UpdateAutoOrderDetailRequest, ByVal userState As Object)
        ' Lazily binds the completion handler; a new proxy instance starts with this field unset.
        If (Me.UpdateAutoOrderDetailOperationCompleted Is Nothing) Then
            Me.UpdateAutoOrderDetailOperationCompleted = AddressOf Me.OnUpdateAutoOrderDetailOperationCompleted
        End If
        ' Starts the request in the background; the method returns before any network I/O
        ' completes, so the caller must not expect a result on return.
        Me.InvokeAsync("UpdateAutoOrderDetail", New Object() {UpdateAutoOrderDetailRequest}, Me.UpdateAutoOrderDetailOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class's generic completion to UpdateAutoOrderDetailCompleted; errors and
    ''' cancellation are reported, not thrown.
    ''' </summary>
    Private Sub OnUpdateAutoOrderDetailOperationCompleted(ByVal arg As Object)
        ' Handlers attached after the call starts still receive it, because this check runs only
        ' when the call completes.
        If (Not (Me.UpdateAutoOrderDetailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is set when CancelAsync was called with this call's user state before it
            ' completed.
            RaiseEvent UpdateAutoOrderDetailCompleted(Me, New UpdateAutoOrderDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateBill", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateBill(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateBillRequest As CreateBillRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateBillResponse
        ' Synchronous CreateBill; the thread waits for the full round trip, bounded by the proxy's
        ' Timeout setting.
        Dim results() As Object = Me.Invoke("CreateBill", New Object() {CreateBillRequest})
        ' The cast assumes the serializer mapped the response body to CreateBillResponse, as the
        ' XmlElement attribute on the return type declares.
        Return CType(results(0),CreateBillResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateBillAsync(ByVal CreateBillRequest As CreateBillRequest)
        ' Passing Nothing means this call cannot be singled out later, either for CancelAsync or
        ' in the completed handler.
        Me.CreateBillAsync(CreateBillRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateBillAsync(ByVal CreateBillRequest As CreateBillRequest, ByVal userState As Object)
        ' Same lazy-initialization rule as the other operations: one delegate per operation per
        ' proxy instance.
        If (Me.CreateBillOperationCompleted Is Nothing) Then
            Me.CreateBillOperationCompleted = AddressOf Me.OnCreateBillOperationCompleted
        End If
        ' The callback field is passed as the completion target, so OnCreateBillOperationCompleted
        ' runs when this call ends.
        Me.InvokeAsync("CreateBill", New Object() {CreateBillRequest}, Me.CreateBillOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CreateBillCompleted with the outcome of one CreateBillAsync call.
    ''' </summary>
    Private Sub OnCreateBillOperationCompleted(ByVal arg As Object)
        ' When nothing is subscribed, the completion is discarded along with any error it carried.
        If (Not (Me.CreateBillCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A single handler can use UserState to match this completion to the request that
            ' started it.
            RaiseEvent CreateBillCompleted(Me, New CreateBillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateCalendarItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateCalendarItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateCalendarItemRequest As CreateCalendarItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateCalendarItemResponse
        ' Sends the CreateCalendarItem request synchronously; SoapHeaderAttribute makes Invoke
        ' read ApiAuthenticationValue at call time, so changing it between calls changes the
        ' credentials sent.
        Dim results() As Object = Me.Invoke("CreateCalendarItem", New Object() {CreateCalendarItemRequest})
        ' Returns the response object taken from slot 0 of the result array.
        Return CType(results(0),CreateCalendarItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateCalendarItemAsync(ByVal CreateCalendarItemRequest As CreateCalendarItemRequest)
        ' Fire-and-forget form; the result is available only through CreateCalendarItemCompleted.
        Me.CreateCalendarItemAsync(CreateCalendarItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateCalendarItemAsync(ByVal CreateCalendarItemRequest As CreateCalendarItemRequest, ByVal userState As Object)
        ' After the first call this condition is false and the stored delegate is reused.
        If (Me.CreateCalendarItemOperationCompleted Is Nothing) Then
            Me.CreateCalendarItemOperationCompleted = AddressOf Me.OnCreateCalendarItemOperationCompleted
        End If
        ' The request is wrapped in a one-element array because the operation takes exactly one
        ' body parameter.
        Me.InvokeAsync("CreateCalendarItem", New Object() {CreateCalendarItemRequest}, Me.CreateCalendarItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for CreateCalendarItemAsync; it does not inspect the result itself, it
    ''' only republishes it.
    ''' </summary>
    Private Sub OnCreateCalendarItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateCalendarItemCompletedEvent) Is Nothing) Then
            ' The InvokeCompletedEventArgs cast relies on the base class's callback contract.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateCalendarItemCompleted(Me, New CreateCalendarItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateCustomerBalanceAdjustment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateCustomerBalanceAdjustment(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateCustomerBalanceAdjustmentRequest As CreateCustomerBalanceAdjustmentRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateCustomerBalanceAdjustmentResponse
        ' CreateCustomerBalanceAdjustment follows the standard path: serialize, send with the
        ' header, block, then deserialize into the response type.
        Dim results() As Object = Me.Invoke("CreateCustomerBalanceAdjustment", New Object() {CreateCustomerBalanceAdjustmentRequest})
        ' A reply that does not deserialize to CreateCustomerBalanceAdjustmentResponse makes this
        ' cast throw instead of returning a partial object.
        Return CType(results(0),CreateCustomerBalanceAdjustmentResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerBalanceAdjustmentAsync(ByVal CreateCustomerBalanceAdjustmentRequest As CreateCustomerBalanceAdjustmentRequest)
        ' Supplies Nothing for the state argument of the full overload.
        Me.CreateCustomerBalanceAdjustmentAsync(CreateCustomerBalanceAdjustmentRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerBalanceAdjustmentAsync(ByVal CreateCustomerBalanceAdjustmentRequest As CreateCustomerBalanceAdjustmentRequest, ByVal userState As Object)
        ' Guards the one-time creation of the completion delegate.
        If (Me.CreateCustomerBalanceAdjustmentOperationCompleted Is Nothing) Then
            Me.CreateCustomerBalanceAdjustmentOperationCompleted = AddressOf Me.OnCreateCustomerBalanceAdjustmentOperationCompleted
        End If
        ' Queued asynchronously; both success and failure come back through the cached callback.
        Me.InvokeAsync("CreateCustomerBalanceAdjustment", New Object() {CreateCustomerBalanceAdjustmentRequest}, Me.CreateCustomerBalanceAdjustmentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns a finished CreateCustomerBalanceAdjustmentAsync call into the typed
    ''' CreateCustomerBalanceAdjustmentCompleted event.
    ''' </summary>
    Private Sub OnCreateCustomerBalanceAdjustmentOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateCustomerBalanceAdjustmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object is created only when a handler exists, because of the check above.
            RaiseEvent CreateCustomerBalanceAdjustmentCompleted(Me, New CreateCustomerBalanceAdjustmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateCustomerContact", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateCustomerContact(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateCustomerContactRequest As CreateCustomerContactRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateCustomerContactResponse
        ' Blocking call for CreateCustomerContact; exceptions propagate directly to the caller,
        ' unlike the async form.
        Dim results() As Object = Me.Invoke("CreateCustomerContact", New Object() {CreateCustomerContactRequest})
        ' Cast of the single returned element to CreateCustomerContactResponse.
        Return CType(results(0),CreateCustomerContactResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerContactAsync(ByVal CreateCustomerContactRequest As CreateCustomerContactRequest)
        ' Shorthand overload with no caller state.
        Me.CreateCustomerContactAsync(CreateCustomerContactRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerContactAsync(ByVal CreateCustomerContactRequest As CreateCustomerContactRequest, ByVal userState As Object)
        ' One cached delegate per operation avoids allocating a new one on every asynchronous
        ' call.
        If (Me.CreateCustomerContactOperationCompleted Is Nothing) Then
            Me.CreateCustomerContactOperationCompleted = AddressOf Me.OnCreateCustomerContactOperationCompleted
        End If
        ' Returns immediately; the caller learns the outcome only through
        ' CreateCustomerContactCompleted.
        Me.InvokeAsync("CreateCustomerContact", New Object() {CreateCustomerContactRequest}, Me.CreateCustomerContactOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateCustomerContactOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.CreateCustomerContactCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through exactly as the base class reported
            ' them.
            RaiseEvent CreateCustomerContactCompleted(Me, New CreateCustomerContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateCustomerExtended", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateCustomerExtended(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateCustomerExtendedRequest As CreateCustomerExtendedRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateCustomerExtendedResponse
        ' CreateCustomerExtended sends its request object as the whole SOAP body under the
        ' api.exigo.com namespace given in the attributes.
        Dim results() As Object = Me.Invoke("CreateCustomerExtended", New Object() {CreateCustomerExtendedRequest})
        ' The namespace on the return type must match the reply's element, or deserialization
        ' cannot yield this response type.
        Return CType(results(0),CreateCustomerExtendedResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerExtendedAsync(ByVal CreateCustomerExtendedRequest As CreateCustomerExtendedRequest)
        ' Forwards with Nothing, so the completion carries no caller state.
        Me.CreateCustomerExtendedAsync(CreateCustomerExtendedRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerExtendedAsync(ByVal CreateCustomerExtendedRequest As CreateCustomerExtendedRequest, ByVal userState As Object)
        ' The delegate is bound to this instance's handler, so completions are reported on the
        ' proxy that started the call.
        If (Me.CreateCustomerExtendedOperationCompleted Is Nothing) Then
            Me.CreateCustomerExtendedOperationCompleted = AddressOf Me.OnCreateCustomerExtendedOperationCompleted
        End If
        ' The asynchronous counterpart of the CreateCustomerExtended call above, using the same
        ' action name and argument array.
        Me.InvokeAsync("CreateCustomerExtended", New Object() {CreateCustomerExtendedRequest}, Me.CreateCustomerExtendedOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateCustomerExtendedOperationCompleted(ByVal arg As Object)
        ' Avoids creating event arguments when no one listens.
        If (Not (Me.CreateCustomerExtendedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the typed args and decide whether to read the result based on Error
            ' and Cancelled.
            RaiseEvent CreateCustomerExtendedCompleted(Me, New CreateCustomerExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateCustomerFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateCustomerFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateCustomerFileRequest As CreateCustomerFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateCustomerFileResponse
        ' Uploads the CreateCustomerFile request in one blocking SOAP call; the whole request
        ' object is serialized into the message body.
        Dim results() As Object = Me.Invoke("CreateCustomerFile", New Object() {CreateCustomerFileRequest})
        ' Index 0 holds the deserialized CreateCustomerFileResponse.
        Return CType(results(0),CreateCustomerFileResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerFileAsync(ByVal CreateCustomerFileRequest As CreateCustomerFileRequest)
        ' Uses the default of no user state.
        Me.CreateCustomerFileAsync(CreateCustomerFileRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerFileAsync(ByVal CreateCustomerFileRequest As CreateCustomerFileRequest, ByVal userState As Object)
        ' The first async call for this operation creates the delegate; later calls skip this
        ' branch.
        If (Me.CreateCustomerFileOperationCompleted Is Nothing) Then
            Me.CreateCustomerFileOperationCompleted = AddressOf Me.OnCreateCustomerFileOperationCompleted
        End If
        ' Starts the call and returns at once; completion goes through
        ' OnCreateCustomerFileOperationCompleted.
        Me.InvokeAsync("CreateCustomerFile", New Object() {CreateCustomerFileRequest}, Me.CreateCustomerFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateCustomerFileOperationCompleted(ByVal arg As Object)
        ' Completions with no subscriber produce no event.
        If (Not (Me.CreateCustomerFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the context captured when the call started, so UI handlers
            ' can touch controls directly.
            RaiseEvent CreateCustomerFileCompleted(Me, New CreateCustomerFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateCustomerFolder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateCustomerFolder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateCustomerFolderRequest As CreateCustomerFolderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateCustomerFolderResponse
        ' Synchronous CreateCustomerFolder call with the standard header and body layout.
        Dim results() As Object = Me.Invoke("CreateCustomerFolder", New Object() {CreateCustomerFolderRequest})
        ' Converts the first result element to the declared response type.
        Return CType(results(0),CreateCustomerFolderResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerFolderAsync(ByVal CreateCustomerFolderRequest As CreateCustomerFolderRequest)
        ' Passes Nothing so the stateful overload does all the work.
        Me.CreateCustomerFolderAsync(CreateCustomerFolderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerFolderAsync(ByVal CreateCustomerFolderRequest As CreateCustomerFolderRequest, ByVal userState As Object)
        ' Lazy setup of the reusable completion callback.
        If (Me.CreateCustomerFolderOperationCompleted Is Nothing) Then
            Me.CreateCustomerFolderOperationCompleted = AddressOf Me.OnCreateCustomerFolderOperationCompleted
        End If
        ' Same operation name as the synchronous method, so both paths hit the same endpoint
        ' action.
        Me.InvokeAsync("CreateCustomerFolder", New Object() {CreateCustomerFolderRequest}, Me.CreateCustomerFolderOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateCustomerFolderOperationCompleted(ByVal arg As Object)
        ' Guard against raising with no listeners.
        If (Not (Me.CreateCustomerFolderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args give handlers the folder response without casting Results themselves.
            RaiseEvent CreateCustomerFolderCompleted(Me, New CreateCustomerFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateCustomerInquiry", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateCustomerInquiry(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateCustomerInquiryRequest As CreateCustomerInquiryRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateCustomerInquiryResponse
        ' CreateCustomerInquiry blocks until the service replies or the proxy's Timeout expires.
        Dim results() As Object = Me.Invoke("CreateCustomerInquiry", New Object() {CreateCustomerInquiryRequest})
        ' Returns slot 0 as CreateCustomerInquiryResponse.
        Return CType(results(0),CreateCustomerInquiryResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerInquiryAsync(ByVal CreateCustomerInquiryRequest As CreateCustomerInquiryRequest)
        ' Default-state overload for callers that do not need to correlate completions.
        Me.CreateCustomerInquiryAsync(CreateCustomerInquiryRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerInquiryAsync(ByVal CreateCustomerInquiryRequest As CreateCustomerInquiryRequest, ByVal userState As Object)
        ' The stored delegate survives across calls for the lifetime of this proxy instance.
        If (Me.CreateCustomerInquiryOperationCompleted Is Nothing) Then
            Me.CreateCustomerInquiryOperationCompleted = AddressOf Me.OnCreateCustomerInquiryOperationCompleted
        End If
        ' Background call; its result arrives through CreateCustomerInquiryCompleted.
        Me.InvokeAsync("CreateCustomerInquiry", New Object() {CreateCustomerInquiryRequest}, Me.CreateCustomerInquiryOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateCustomerInquiryOperationCompleted(ByVal arg As Object)
        ' Skips event creation when nothing is subscribed.
        If (Not (Me.CreateCustomerInquiryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Each completed call raises this event at most once.
            RaiseEvent CreateCustomerInquiryCompleted(Me, New CreateCustomerInquiryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateCustomerLead", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateCustomerLead(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateCustomerLeadRequest As CreateCustomerLeadRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateCustomerLeadResponse
        ' Sends the CreateCustomerLead request and waits for the reply on the current thread.
        Dim results() As Object = Me.Invoke("CreateCustomerLead", New Object() {CreateCustomerLeadRequest})
        ' The cast assumes a single return value with no out parameters.
        Return CType(results(0),CreateCustomerLeadResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerLeadAsync(ByVal CreateCustomerLeadRequest As CreateCustomerLeadRequest)
        ' Forwards Nothing, so handlers see UserState as Nothing for this call.
        Me.CreateCustomerLeadAsync(CreateCustomerLeadRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerLeadAsync(ByVal CreateCustomerLeadRequest As CreateCustomerLeadRequest, ByVal userState As Object)
        ' Creates the callback only when the field is still empty.
        If (Me.CreateCustomerLeadOperationCompleted Is Nothing) Then
            Me.CreateCustomerLeadOperationCompleted = AddressOf Me.OnCreateCustomerLeadOperationCompleted
        End If
        ' Non-blocking start of CreateCustomerLead; overlapping calls need unique non-null state
        ' values.
        Me.InvokeAsync("CreateCustomerLead", New Object() {CreateCustomerLeadRequest}, Me.CreateCustomerLeadOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateCustomerLeadOperationCompleted(ByVal arg As Object)
        ' No handler means the completion is ignored.
        If (Not (Me.CreateCustomerLeadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed call still raises the event, with Error set.
            RaiseEvent CreateCustomerLeadCompleted(Me, New CreateCustomerLeadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateCustomerWallItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateCustomerWallItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateCustomerWallItemRequest As CreateCustomerWallItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateCustomerWallItemResponse
        ' Synchronous CreateCustomerWallItem call, authenticated by the same header member as
        ' every other operation.
        Dim results() As Object = Me.Invoke("CreateCustomerWallItem", New Object() {CreateCustomerWallItemRequest})
        ' Takes the deserialized response from the first result slot.
        Return CType(results(0),CreateCustomerWallItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerWallItemAsync(ByVal CreateCustomerWallItemRequest As CreateCustomerWallItemRequest)
        ' Convenience overload without caller state.
        Me.CreateCustomerWallItemAsync(CreateCustomerWallItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerWallItemAsync(ByVal CreateCustomerWallItemRequest As CreateCustomerWallItemRequest, ByVal userState As Object)
        ' The delegate is created once and then reused.
        If (Me.CreateCustomerWallItemOperationCompleted Is Nothing) Then
            Me.CreateCustomerWallItemOperationCompleted = AddressOf Me.OnCreateCustomerWallItemOperationCompleted
        End If
        ' Starts the call; handlers of CreateCustomerWallItemCompleted receive the outcome later.
        Me.InvokeAsync("CreateCustomerWallItem", New Object() {CreateCustomerWallItemRequest}, Me.CreateCustomerWallItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateCustomerWallItemOperationCompleted(ByVal arg As Object)
        ' Skips work when there are no subscribers.
        If (Not (Me.CreateCustomerWallItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Sender and state are passed so handlers can correlate this completion with its
            ' request.
            RaiseEvent CreateCustomerWallItemCompleted(Me, New CreateCustomerWallItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateEmail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateEmailRequest As CreateEmailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateEmailResponse
        ' CreateEmail is sent synchronously with the header, and a fault comes back as
        ' SoapException.
        Dim results() As Object = Me.Invoke("CreateEmail", New Object() {CreateEmailRequest})
        ' Slot 0 of the result array, cast to CreateEmailResponse.
        Return CType(results(0),CreateEmailResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateEmailAsync(ByVal CreateEmailRequest As CreateEmailRequest)
        ' Passes Nothing, leaving the call without caller state.
        Me.CreateEmailAsync(CreateEmailRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateEmailAsync(ByVal CreateEmailRequest As CreateEmailRequest, ByVal userState As Object)
        ' As with the other operations, the first call binds OnCreateEmailOperationCompleted into
        ' the cached field.
        If (Me.CreateEmailOperationCompleted Is Nothing) Then
            Me.CreateEmailOperationCompleted = AddressOf Me.OnCreateEmailOperationCompleted
        End If
        ' Returns immediately; the cached callback runs when the CreateEmail exchange ends.
        Me.InvokeAsync("CreateEmail", New Object() {CreateEmailRequest}, Me.CreateEmailOperationCompleted, userState)
    End Sub
    
End Class
