' Wraps a set of remote SOAP operations as blocking and event-based calls on a
' SoapHttpClientProtocol subclass. Each operation follows the same pattern: a blocking function
' sends one request object through Invoke and casts the first result, and a pair of Async subs
' starts the same call through InvokeAsync. When the call finishes, a private completion handler
' repackages the results into an operation-specific event. Each Async path shares one
' per-operation delegate field, built on first use, so the handler exists before InvokeAsync needs
' it. The operation name string, the SOAP action attribute and the request type must agree for the
' server to dispatch the call correctly.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ExigoApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts UpdateBill without blocking the caller; the userState object is returned unchanged in
    ''' the completion event, so callers running several calls at once can tell which one finished.
    ''' </summary>
    Public Overloads Sub UpdateBillAsync(ByVal UpdateBillRequest As UpdateBillRequest, ByVal userState As Object)
        ' Builds the callback delegate only on the first call and keeps it in the field, so later
        ' calls reuse one delegate instead of allocating a new one each time.
        If (Me.UpdateBillOperationCompleted Is Nothing) Then
            Me.UpdateBillOperationCompleted = AddressOf Me.OnUpdateBillOperationCompleted
        End If
        ' The string must match the method name the SOAP attributes are attached to, because
        ' InvokeAsync looks up serialization metadata by that name; a mismatch fails at run time,
        ' not at compile time.
        Me.InvokeAsync("UpdateBill", New Object() {UpdateBillRequest}, Me.UpdateBillOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the protocol base class once UpdateBill finishes, whether it succeeded, failed or
    ''' was cancelled; with the usual async pattern this runs on the synchronization context
    ''' captured when the call started.
    ''' </summary>
    Private Sub OnUpdateBillOperationCompleted(ByVal arg As Object)
        ' UpdateBillCompletedEvent is the backing delegate VB creates for the UpdateBillCompleted
        ' event; if no handler is attached, the result is simply discarded.
        If (Not (Me.UpdateBillCompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast does
            ' not fail for calls started by the sub above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw Results array together with Error, Cancelled and UserState.
            ' Handlers should check Error and Cancelled before they read any result.
            RaiseEvent UpdateBillCompleted(Me, New UpdateBillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The header attribute attaches the value of the ApiAuthenticationValue member to every
    ''' outgoing request as a SOAP header. Bare parameter style makes the request object itself the
    ''' body element rather than wrapping it in a method element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ResourceSetCheckIn", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ResourceSetCheckIn(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal ResourceSetCheckInRequest As ResourceSetCheckInRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ResourceSetCheckInResponse
        ' Blocks until the response arrives. A SOAP fault from the server surfaces as an exception
        ' from Invoke, so the cast below runs only for a successful reply.
        Dim results() As Object = Me.Invoke("ResourceSetCheckIn", New Object() {ResourceSetCheckInRequest})
        ' With bare style and a single return value, element 0 holds the deserialized response;
        ' CType passes Nothing through unchanged if the body was empty.
        Return CType(results(0),ResourceSetCheckInResponse)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, for callers that start only one
    ''' check-in at a time and do not need to correlate results.
    ''' </summary>
    Public Overloads Sub ResourceSetCheckInAsync(ByVal ResourceSetCheckInRequest As ResourceSetCheckInRequest)
        Me.ResourceSetCheckInAsync(ResourceSetCheckInRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Shares the ResourceSetCheckInOperationCompleted delegate with every other check-in started
    ''' on this instance, so all of their completions go through one handler.
    ''' </summary>
    Public Overloads Sub ResourceSetCheckInAsync(ByVal ResourceSetCheckInRequest As ResourceSetCheckInRequest, ByVal userState As Object)
        If (Me.ResourceSetCheckInOperationCompleted Is Nothing) Then
            Me.ResourceSetCheckInOperationCompleted = AddressOf Me.OnResourceSetCheckInOperationCompleted
        End If
        ' Returns at once; network I/O and deserialization happen in the background, and the
        ' outcome arrives only through the completion event, never as a return value.
        Me.InvokeAsync("ResourceSetCheckIn", New Object() {ResourceSetCheckInRequest}, Me.ResourceSetCheckInOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the generic completion arguments into the check-in event arguments so subscribers
    ''' receive a type specific to this operation.
    ''' </summary>
    Private Sub OnResourceSetCheckInOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResourceSetCheckInCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when CancelAsync was called with this call's userState before the
            ' reply arrived.
            RaiseEvent ResourceSetCheckInCompleted(Me, New ResourceSetCheckInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same authentication header and bare literal encoding as the other operations, so
    ''' the request class must serialize to exactly the element the service expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetResourceSetSubscriptionUpdates", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetResourceSetSubscriptionUpdates(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetResourceSetSubscriptionUpdatesRequest As GetResourceSetSubscriptionUpdatesRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetResourceSetSubscriptionUpdatesResponse
        ' The request is wrapped in a one-element array because Invoke takes the parameters
        ' positionally, in the order the proxy method declares them.
        Dim results() As Object = Me.Invoke("GetResourceSetSubscriptionUpdates", New Object() {GetResourceSetSubscriptionUpdatesRequest})
        ' An unexpected response type would make this cast throw InvalidCastException rather than
        ' return Nothing.
        Return CType(results(0),GetResourceSetSubscriptionUpdatesResponse)
    End Function
    
    ''' <summary>
    ''' Forwards to the two-argument overload, which is where the delegate setup and the actual
    ''' dispatch take place.
    ''' </summary>
    Public Overloads Sub GetResourceSetSubscriptionUpdatesAsync(ByVal GetResourceSetSubscriptionUpdatesRequest As GetResourceSetSubscriptionUpdatesRequest)
        Me.GetResourceSetSubscriptionUpdatesAsync(GetResourceSetSubscriptionUpdatesRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' If two calls are pending at once, give each a different userState, since the protocol base
    ''' tracks pending operations by that object.
    ''' </summary>
    Public Overloads Sub GetResourceSetSubscriptionUpdatesAsync(ByVal GetResourceSetSubscriptionUpdatesRequest As GetResourceSetSubscriptionUpdatesRequest, ByVal userState As Object)
        If (Me.GetResourceSetSubscriptionUpdatesOperationCompleted Is Nothing) Then
            Me.GetResourceSetSubscriptionUpdatesOperationCompleted = AddressOf Me.OnGetResourceSetSubscriptionUpdatesOperationCompleted
        End If
        Me.InvokeAsync("GetResourceSetSubscriptionUpdates", New Object() {GetResourceSetSubscriptionUpdatesRequest}, Me.GetResourceSetSubscriptionUpdatesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished GetResourceSetSubscriptionUpdates call; there is no retry, so a
    ''' failed call is reported only through the Error property.
    ''' </summary>
    Private Sub OnGetResourceSetSubscriptionUpdatesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetResourceSetSubscriptionUpdatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetResourceSetSubscriptionUpdatesCompleted(Me, New GetResourceSetSubscriptionUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAP action string in this attribute becomes the SOAPAction HTTP header, which the
    ''' server uses to pick the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetResourceSetCultures", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetResourceSetCultures(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetResourceSetCulturesRequest As GetResourceSetCulturesRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetResourceSetCulturesResponse
        ' Sends the cultures request on the calling thread; a long network delay blocks that
        ' thread for the whole round trip, subject to the protocol's Timeout setting.
        Dim results() As Object = Me.Invoke("GetResourceSetCultures", New Object() {GetResourceSetCulturesRequest})
        Return CType(results(0),GetResourceSetCulturesResponse)
    End Function
    
    ''' <summary>
    ''' Same as the two-argument form with no correlation object.
    ''' </summary>
    Public Overloads Sub GetResourceSetCulturesAsync(ByVal GetResourceSetCulturesRequest As GetResourceSetCulturesRequest)
        Me.GetResourceSetCulturesAsync(GetResourceSetCulturesRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The null check and the assignment are not atomic; if two threads start this call at the same
    ''' moment, both may build a delegate, and either one works because they point to the same
    ''' method.
    ''' </summary>
    Public Overloads Sub GetResourceSetCulturesAsync(ByVal GetResourceSetCulturesRequest As GetResourceSetCulturesRequest, ByVal userState As Object)
        If (Me.GetResourceSetCulturesOperationCompleted Is Nothing) Then
            Me.GetResourceSetCulturesOperationCompleted = AddressOf Me.OnGetResourceSetCulturesOperationCompleted
        End If
        Me.InvokeAsync("GetResourceSetCultures", New Object() {GetResourceSetCulturesRequest}, Me.GetResourceSetCulturesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Exceptions thrown by subscribers propagate out of this handler into the base class's
    ''' completion path.
    ''' </summary>
    Private Sub OnGetResourceSetCulturesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetResourceSetCulturesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetResourceSetCulturesCompleted(Me, New GetResourceSetCulturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches the items of a resource set in one request and one response; any paging or filtering
    ''' is expressed only through fields of the request object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetResourceSetItems", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetResourceSetItems(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetResourceSetItemsRequest As GetResourceSetItemsRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetResourceSetItemsResponse
        ' Invoke serializes the request with XmlSerializer, so only public readable and writable
        ' members of the request type reach the wire.
        Dim results() As Object = Me.Invoke("GetResourceSetItems", New Object() {GetResourceSetItemsRequest})
        Return CType(results(0),GetResourceSetItemsResponse)
    End Function
    
    ''' <summary>
    ''' Single-call variant; correlating results is impossible when userState is Nothing.
    ''' </summary>
    Public Overloads Sub GetResourceSetItemsAsync(ByVal GetResourceSetItemsRequest As GetResourceSetItemsRequest)
        Me.GetResourceSetItemsAsync(GetResourceSetItemsRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The operation-completed field is created lazily here rather than in a constructor, so it
    ''' stays Nothing until the first asynchronous items call.
    ''' </summary>
    Public Overloads Sub GetResourceSetItemsAsync(ByVal GetResourceSetItemsRequest As GetResourceSetItemsRequest, ByVal userState As Object)
        If (Me.GetResourceSetItemsOperationCompleted Is Nothing) Then
            Me.GetResourceSetItemsOperationCompleted = AddressOf Me.OnGetResourceSetItemsOperationCompleted
        End If
        Me.InvokeAsync("GetResourceSetItems", New Object() {GetResourceSetItemsRequest}, Me.GetResourceSetItemsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetResourceSetItemsCompleted with the full completion details; the typed event
    ''' arguments keep the results array as it is for later reading.
    ''' </summary>
    Private Sub OnGetResourceSetItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetResourceSetItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetResourceSetItemsCompleted(Me, New GetResourceSetItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Create operations use the same bare, literal mapping as the reads; the response object is
    ''' the only channel for anything the server returns.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSet", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSet(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal CreateResourceSetRequest As CreateResourceSetRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> CreateResourceSetResponse
        ' A create request that fails on the server raises an exception here, so code after the
        ' call can assume the server accepted the request.
        Dim results() As Object = Me.Invoke("CreateResourceSet", New Object() {CreateResourceSetRequest})
        Return CType(results(0),CreateResourceSetResponse)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as state and otherwise behaves exactly like the overload below.
    ''' </summary>
    Public Overloads Sub CreateResourceSetAsync(ByVal CreateResourceSetRequest As CreateResourceSetRequest)
        Me.CreateResourceSetAsync(CreateResourceSetRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion is reported only through CreateResourceSetCompleted, so subscribe before calling
    ''' or the outcome is lost.
    ''' </summary>
    Public Overloads Sub CreateResourceSetAsync(ByVal CreateResourceSetRequest As CreateResourceSetRequest, ByVal userState As Object)
        If (Me.CreateResourceSetOperationCompleted Is Nothing) Then
            Me.CreateResourceSetOperationCompleted = AddressOf Me.OnCreateResourceSetOperationCompleted
        End If
        Me.InvokeAsync("CreateResourceSet", New Object() {CreateResourceSetRequest}, Me.CreateResourceSetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler does not inspect the result; success, error and cancellation are all passed on
    ''' in one event.
    ''' </summary>
    Private Sub OnCreateResourceSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateResourceSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateResourceSetCompleted(Me, New CreateResourceSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Retiring goes through the same request and response pair shape as every other operation in
    ''' this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/RetireResourceSet", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function RetireResourceSet(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal RetireResourceSetRequest As RetireResourceSetRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> RetireResourceSetResponse
        ' The name string passed to Invoke must stay identical to this function's name for the
        ' serializer metadata lookup to succeed.
        Dim results() As Object = Me.Invoke("RetireResourceSet", New Object() {RetireResourceSetRequest})
        Return CType(results(0),RetireResourceSetResponse)
    End Function
    
    ''' <summary>
    ''' Starts a retire call with no state object to tell it apart from other pending retire calls.
    ''' </summary>
    Public Overloads Sub RetireResourceSetAsync(ByVal RetireResourceSetRequest As RetireResourceSetRequest)
        Me.RetireResourceSetAsync(RetireResourceSetRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses one completion delegate for all retire calls on this proxy instance.
    ''' </summary>
    Public Overloads Sub RetireResourceSetAsync(ByVal RetireResourceSetRequest As RetireResourceSetRequest, ByVal userState As Object)
        If (Me.RetireResourceSetOperationCompleted Is Nothing) Then
            Me.RetireResourceSetOperationCompleted = AddressOf Me.OnRetireResourceSetOperationCompleted
        End If
        Me.InvokeAsync("RetireResourceSet", New Object() {RetireResourceSetRequest}, Me.RetireResourceSetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Skips building event arguments entirely when nobody listens, which avoids allocation on
    ''' unobserved calls.
    ''' </summary>
    Private Sub OnRetireResourceSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.RetireResourceSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RetireResourceSetCompleted(Me, New RetireResourceSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Update, like create, is dispatched by the SOAPAction header that this attribute declares.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSet", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSet(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal UpdateResourceSetRequest As UpdateResourceSetRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> UpdateResourceSetResponse
        ' A response with an empty body still yields an element here, but that element may be
        ' Nothing.
        Dim results() As Object = Me.Invoke("UpdateResourceSet", New Object() {UpdateResourceSetRequest})
        Return CType(results(0),UpdateResourceSetResponse)
    End Function
    
    ''' <summary>
    ''' Shortcut for callers that ignore correlation.
    ''' </summary>
    Public Overloads Sub UpdateResourceSetAsync(ByVal UpdateResourceSetRequest As UpdateResourceSetRequest)
        Me.UpdateResourceSetAsync(UpdateResourceSetRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each call sends its own request object; mutating that object before completion may change
    ''' what is serialized, because serialization can happen after this sub returns.
    ''' </summary>
    Public Overloads Sub UpdateResourceSetAsync(ByVal UpdateResourceSetRequest As UpdateResourceSetRequest, ByVal userState As Object)
        If (Me.UpdateResourceSetOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetOperationCompleted = AddressOf Me.OnUpdateResourceSetOperationCompleted
        End If
        Me.InvokeAsync("UpdateResourceSet", New Object() {UpdateResourceSetRequest}, Me.UpdateResourceSetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion of UpdateResourceSet is surfaced through its own event, separate from the other
    ''' operations.
    ''' </summary>
    Private Sub OnUpdateResourceSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateResourceSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateResourceSetCompleted(Me, New UpdateResourceSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lists resource sets; the shape of the result depends entirely on the response class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetResourceSets", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetResourceSets(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetResourceSetsRequest As GetResourceSetsRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetResourceSetsResponse
        ' Blocking list call, subject to the same timeout and fault behavior as the other
        ' synchronous functions.
        Dim results() As Object = Me.Invoke("GetResourceSets", New Object() {GetResourceSetsRequest})
        Return CType(results(0),GetResourceSetsResponse)
    End Function
    
    ''' <summary>
    ''' No-state variant of the list call.
    ''' </summary>
    Public Overloads Sub GetResourceSetsAsync(ByVal GetResourceSetsRequest As GetResourceSetsRequest)
        Me.GetResourceSetsAsync(GetResourceSetsRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field is checked on every call but assigned only the first time.
    ''' </summary>
    Public Overloads Sub GetResourceSetsAsync(ByVal GetResourceSetsRequest As GetResourceSetsRequest, ByVal userState As Object)
        If (Me.GetResourceSetsOperationCompleted Is Nothing) Then
            Me.GetResourceSetsOperationCompleted = AddressOf Me.OnGetResourceSetsOperationCompleted
        End If
        Me.InvokeAsync("GetResourceSets", New Object() {GetResourceSetsRequest}, Me.GetResourceSetsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the generic arguments into GetResourceSetsCompletedEventArgs for subscribers.
    ''' </summary>
    Private Sub OnGetResourceSetsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetResourceSetsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetResourceSetsCompleted(Me, New GetResourceSetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Release operations share the bare literal mapping and the authentication header with the
    ''' resource-set operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateRelease", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateRelease(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal CreateReleaseRequest As CreateReleaseRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> CreateReleaseResponse
        ' Creates a release synchronously; any server fault becomes an exception at this point.
        Dim results() As Object = Me.Invoke("CreateRelease", New Object() {CreateReleaseRequest})
        Return CType(results(0),CreateReleaseResponse)
    End Function
    
    ''' <summary>
    ''' Starts CreateRelease without correlation state.
    ''' </summary>
    Public Overloads Sub CreateReleaseAsync(ByVal CreateReleaseRequest As CreateReleaseRequest)
        Me.CreateReleaseAsync(CreateReleaseRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The outcome arrives later through CreateReleaseCompleted on the captured context.
    ''' </summary>
    Public Overloads Sub CreateReleaseAsync(ByVal CreateReleaseRequest As CreateReleaseRequest, ByVal userState As Object)
        If (Me.CreateReleaseOperationCompleted Is Nothing) Then
            Me.CreateReleaseOperationCompleted = AddressOf Me.OnCreateReleaseOperationCompleted
        End If
        Me.InvokeAsync("CreateRelease", New Object() {CreateReleaseRequest}, Me.CreateReleaseOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished CreateRelease call.
    ''' </summary>
    Private Sub OnCreateReleaseOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateReleaseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateReleaseCompleted(Me, New CreateReleaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Deleting a release is a single request with no confirmation step in this proxy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteRelease", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteRelease(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal DeleteReleaseRequest As DeleteReleaseRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> DeleteReleaseResponse
        ' Blocks until the server confirms the delete or returns a fault.
        Dim results() As Object = Me.Invoke("DeleteRelease", New Object() {DeleteReleaseRequest})
        Return CType(results(0),DeleteReleaseResponse)
    End Function
    
    ''' <summary>
    ''' No-state overload of the delete call.
    ''' </summary>
    Public Overloads Sub DeleteReleaseAsync(ByVal DeleteReleaseRequest As DeleteReleaseRequest)
        Me.DeleteReleaseAsync(DeleteReleaseRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the callback on first use, then sends the delete asynchronously.
    ''' </summary>
    Public Overloads Sub DeleteReleaseAsync(ByVal DeleteReleaseRequest As DeleteReleaseRequest, ByVal userState As Object)
        If (Me.DeleteReleaseOperationCompleted Is Nothing) Then
            Me.DeleteReleaseOperationCompleted = AddressOf Me.OnDeleteReleaseOperationCompleted
        End If
        Me.InvokeAsync("DeleteRelease", New Object() {DeleteReleaseRequest}, Me.DeleteReleaseOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Discards the result silently when DeleteReleaseCompleted has no subscribers.
    ''' </summary>
    Private Sub OnDeleteReleaseOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteReleaseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteReleaseCompleted(Me, New DeleteReleaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads releases using the same request and response mapping.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetReleases", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetReleases(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetReleasesRequest As GetReleasesRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetReleasesResponse
        ' Synchronous fetch; the first element of results carries the typed response.
        Dim results() As Object = Me.Invoke("GetReleases", New Object() {GetReleasesRequest})
        Return CType(results(0),GetReleasesResponse)
    End Function
    
    ''' <summary>
    ''' Starts GetReleases with Nothing as state.
    ''' </summary>
    Public Overloads Sub GetReleasesAsync(ByVal GetReleasesRequest As GetReleasesRequest)
        Me.GetReleasesAsync(GetReleasesRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazy delegate setup, followed by an asynchronous dispatch of GetReleases.
    ''' </summary>
    Public Overloads Sub GetReleasesAsync(ByVal GetReleasesRequest As GetReleasesRequest, ByVal userState As Object)
        If (Me.GetReleasesOperationCompleted Is Nothing) Then
            Me.GetReleasesOperationCompleted = AddressOf Me.OnGetReleasesOperationCompleted
        End If
        Me.InvokeAsync("GetReleases", New Object() {GetReleasesRequest}, Me.GetReleasesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Passes the GetReleases completion details, including any Error, on to subscribers.
    ''' </summary>
    Private Sub OnGetReleasesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetReleasesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetReleasesCompleted(Me, New GetReleasesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Deployment is exposed the same way as the other operations; the proxy adds no ordering
    ''' between create and deploy calls, so callers must sequence them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeployRelease", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeployRelease(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal DeployReleaseRequest As DeployReleaseRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> DeployReleaseResponse
        ' Blocks until the deploy request returns; a fault becomes an exception here.
        Dim results() As Object = Me.Invoke("DeployRelease", New Object() {DeployReleaseRequest})
        Return CType(results(0),DeployReleaseResponse)
    End Function
    
    ''' <summary>
    ''' Starts DeployRelease with no correlation object.
    ''' </summary>
    Public Overloads Sub DeployReleaseAsync(ByVal DeployReleaseRequest As DeployReleaseRequest)
        Me.DeployReleaseAsync(DeployReleaseRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' A deploy started this way reports back only through DeployReleaseCompleted.
    ''' </summary>
    Public Overloads Sub DeployReleaseAsync(ByVal DeployReleaseRequest As DeployReleaseRequest, ByVal userState As Object)
        If (Me.DeployReleaseOperationCompleted Is Nothing) Then
            Me.DeployReleaseOperationCompleted = AddressOf Me.OnDeployReleaseOperationCompleted
        End If
        Me.InvokeAsync("DeployRelease", New Object() {DeployReleaseRequest}, Me.DeployReleaseOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises DeployReleaseCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnDeployReleaseOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeployReleaseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeployReleaseCompleted(Me, New DeployReleaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Revert is sent as its own SOAP action, separate from deploy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/RevertToRecentRelease", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function RevertToRecentRelease(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal RevertToRecentReleaseRequest As RevertToRecentReleaseRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> RevertToRecentReleaseResponse
        ' Synchronous revert; the server response is the only indication of which release is now
        ' active.
        Dim results() As Object = Me.Invoke("RevertToRecentRelease", New Object() {RevertToRecentReleaseRequest})
        Return CType(results(0),RevertToRecentReleaseResponse)
    End Function
    
    ''' <summary>
    ''' Revert overload with no state.
    ''' </summary>
    Public Overloads Sub RevertToRecentReleaseAsync(ByVal RevertToRecentReleaseRequest As RevertToRecentReleaseRequest)
        Me.RevertToRecentReleaseAsync(RevertToRecentReleaseRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazy delegate creation, then an asynchronous revert request.
    ''' </summary>
    Public Overloads Sub RevertToRecentReleaseAsync(ByVal RevertToRecentReleaseRequest As RevertToRecentReleaseRequest, ByVal userState As Object)
        If (Me.RevertToRecentReleaseOperationCompleted Is Nothing) Then
            Me.RevertToRecentReleaseOperationCompleted = AddressOf Me.OnRevertToRecentReleaseOperationCompleted
        End If
        Me.InvokeAsync("RevertToRecentRelease", New Object() {RevertToRecentReleaseRequest}, Me.RevertToRecentReleaseOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the revert outcome in its own event arguments.
    ''' </summary>
    Private Sub OnRevertToRecentReleaseOperationCompleted(ByVal arg As Object)
        If (Not (Me.RevertToRecentReleaseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RevertToRecentReleaseCompleted(Me, New RevertToRecentReleaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds a culture to a resource set through the same authenticated, bare literal mapping.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetCulture", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetCulture(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal CreateResourceSetCultureRequest As CreateResourceSetCultureRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> CreateResourceSetCultureResponse
        ' Blocks until the culture is created or the server returns a fault.
        Dim results() As Object = Me.Invoke("CreateResourceSetCulture", New Object() {CreateResourceSetCultureRequest})
        Return CType(results(0),CreateResourceSetCultureResponse)
    End Function
    
    ''' <summary>
    ''' Starts CreateResourceSetCulture with Nothing as userState.
    ''' </summary>
    Public Overloads Sub CreateResourceSetCultureAsync(ByVal CreateResourceSetCultureRequest As CreateResourceSetCultureRequest)
        Me.CreateResourceSetCultureAsync(CreateResourceSetCultureRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the shared async pattern: build the completion delegate once, then dispatch without
    ''' blocking.
    ''' </summary>
    Public Overloads Sub CreateResourceSetCultureAsync(ByVal CreateResourceSetCultureRequest As CreateResourceSetCultureRequest, ByVal userState As Object)
        If (Me.CreateResourceSetCultureOperationCompleted Is Nothing) Then
            ' The delegate points at this operation's completion handler, which receives the
            ' InvokeCompletedEventArgs that InvokeAsync produces.
            Me.CreateResourceSetCultureOperationCompleted = AddressOf Me.OnCreateResourceSetCultureOperationCompleted
        End If
        Me.InvokeAsync("CreateResourceSetCulture", New Object() {CreateResourceSetCultureRequest}, Me.CreateResourceSetCultureOperationCompleted, userState)
    End Sub
    
End Class
