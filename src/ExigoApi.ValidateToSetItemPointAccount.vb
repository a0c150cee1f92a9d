' Wraps eight remote SOAP operations as client calls on the proxy class, each offered as a
' blocking function and as an event-based asynchronous pair. The blocking function hands its
' request object to the inherited Invoke, which serializes it, posts it and returns the
' deserialized reply in the first slot of an array. Each asynchronous overload creates one
' completion delegate for its operation on first use and caches it, then starts InvokeAsync with
' it. That delegate later turns the framework's InvokeCompletedEventArgs into the operation's own
' Completed event. Every operation also sends the value held by the member named
' ApiAuthenticationValue as a SOAP header at the moment the call starts.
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
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/Validate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function Validate(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal ValidateRequest As ValidateRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ValidateResponse
        ' Invoke finds the attributed method by this name, so the string must match the function's
        ' own name. With the Bare parameter style, the request object itself becomes the SOAP body
        ' element instead of being wrapped in an element named after the operation. A SOAP fault
        ' comes back as a thrown SoapException, not as a return value.
        Dim results() As Object = Me.Invoke("Validate", New Object() {ValidateRequest})
        ' The reply's single return value lands in results(0). The cast assumes the response
        ' element deserialized to ValidateResponse.
        Return CType(results(0),ValidateResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ValidateAsync(ByVal ValidateRequest As ValidateRequest)
        ' Passing Nothing as userState means completions of overlapping calls made through this
        ' overload cannot be told apart by their UserState.
        Me.ValidateAsync(ValidateRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ValidateAsync(ByVal ValidateRequest As ValidateRequest, ByVal userState As Object)
        ' The delegate is built once and reused by every later call, so all Validate completions
        ' go through the same handler.
        If (Me.ValidateOperationCompleted Is Nothing) Then
            Me.ValidateOperationCompleted = AddressOf Me.OnValidateOperationCompleted
        End If
        ' This returns at once while the request runs in the background. When it finishes, the
        ' cached delegate is called with userState carried through unchanged.
        Me.InvokeAsync("Validate", New Object() {ValidateRequest}, Me.ValidateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a call started by ValidateAsync finishes. arg is always the framework's
    ''' InvokeCompletedEventArgs for that call.
    ''' </summary>
    Private Sub OnValidateOperationCompleted(ByVal arg As Object)
        ' The check reads the event's hidden backing field. When no handler is attached, nothing
        ' is raised, and the result, any error and the cancellation flag are dropped silently.
        If (Not (Me.ValidateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error and Cancelled are forwarded instead of thrown. A failed call
            ' therefore reaches handlers as a non-null Error rather than as an exception on this
            ' thread.
            RaiseEvent ValidateCompleted(Me, New ValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/VerifyAddress", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function VerifyAddress(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal VerifyAddressRequest As VerifyAddressRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> VerifyAddressResponse
        ' This follows the same blocking pattern as Validate. The operation name and the
        ' VerifyAddressRequest parameter must stay in step with the SoapDocumentMethod action
        ' above for the request to serialize correctly.
        Dim results() As Object = Me.Invoke("VerifyAddress", New Object() {VerifyAddressRequest})
        ' A reply that cannot be cast to VerifyAddressResponse throws here instead of returning
        ' Nothing.
        Return CType(results(0),VerifyAddressResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyAddressAsync(ByVal VerifyAddressRequest As VerifyAddressRequest)
        Me.VerifyAddressAsync(VerifyAddressRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyAddressAsync(ByVal VerifyAddressRequest As VerifyAddressRequest, ByVal userState As Object)
        ' A handler attached to VerifyAddressCompleted after a call has started is still honoured,
        ' because the event is only checked when the call completes, not when it is cached here.
        If (Me.VerifyAddressOperationCompleted Is Nothing) Then
            Me.VerifyAddressOperationCompleted = AddressOf Me.OnVerifyAddressOperationCompleted
        End If
        ' userState is the only link between this call and its later VerifyAddressCompleted event.
        ' Callers that run several address checks at once should pass distinct values.
        Me.InvokeAsync("VerifyAddress", New Object() {VerifyAddressRequest}, Me.VerifyAddressOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyAddressOperationCompleted(ByVal arg As Object)
        ' Without subscribers, an asynchronous VerifyAddress result is lost, since the reply
        ' object is held only inside arg.
        If (Not (Me.VerifyAddressCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyAddressCompleted(Me, New VerifyAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetOrderInvoice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetOrderInvoice(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetOrderInvoiceRequest As GetOrderInvoiceRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetOrderInvoiceResponse
        ' The reply arrives already deserialized. Any failure in transport or in the service
        ' surfaces as an exception from Invoke before this cast is reached.
        Dim results() As Object = Me.Invoke("GetOrderInvoice", New Object() {GetOrderInvoiceRequest})
        Return CType(results(0),GetOrderInvoiceResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOrderInvoiceAsync(ByVal GetOrderInvoiceRequest As GetOrderInvoiceRequest)
        ' This delegates to the two-argument overload so that the delegate caching and the
        ' InvokeAsync start live in one place.
        Me.GetOrderInvoiceAsync(GetOrderInvoiceRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOrderInvoiceAsync(ByVal GetOrderInvoiceRequest As GetOrderInvoiceRequest, ByVal userState As Object)
        ' The cached field is shared by every GetOrderInvoiceAsync call on this instance.
        ' Resetting it would only cause it to be rebuilt on the next call.
        If (Me.GetOrderInvoiceOperationCompleted Is Nothing) Then
            Me.GetOrderInvoiceOperationCompleted = AddressOf Me.OnGetOrderInvoiceOperationCompleted
        End If
        Me.InvokeAsync("GetOrderInvoice", New Object() {GetOrderInvoiceRequest}, Me.GetOrderInvoiceOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOrderInvoiceOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOrderInvoiceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new GetOrderInvoiceCompletedEventArgs is created per completion and wraps the raw
            ' Results array, the Error, the Cancelled flag and the caller's UserState.
            RaiseEvent GetOrderInvoiceCompleted(Me, New GetOrderInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetAdminWhitelist", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetAdminWhitelist(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetAdminWhitelistRequest As GetAdminWhitelistRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetAdminWhitelistResponse
        ' The request travels as the bare body element. Fields of GetAdminWhitelistRequest left at
        ' their defaults are serialized as the XmlSerializer treats them, not filtered here.
        Dim results() As Object = Me.Invoke("GetAdminWhitelist", New Object() {GetAdminWhitelistRequest})
        Return CType(results(0),GetAdminWhitelistResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAdminWhitelistAsync(ByVal GetAdminWhitelistRequest As GetAdminWhitelistRequest)
        Me.GetAdminWhitelistAsync(GetAdminWhitelistRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAdminWhitelistAsync(ByVal GetAdminWhitelistRequest As GetAdminWhitelistRequest, ByVal userState As Object)
        ' The cache check is not locked, so two threads starting GetAdminWhitelistAsync together
        ' may each assign the delegate. Both assignments point at the same method, so completions
        ' still reach one handler.
        If (Me.GetAdminWhitelistOperationCompleted Is Nothing) Then
            Me.GetAdminWhitelistOperationCompleted = AddressOf Me.OnGetAdminWhitelistOperationCompleted
        End If
        Me.InvokeAsync("GetAdminWhitelist", New Object() {GetAdminWhitelistRequest}, Me.GetAdminWhitelistOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAdminWhitelistOperationCompleted(ByVal arg As Object)
        ' This is the same guard as the other completion handlers: raising is skipped entirely
        ' when GetAdminWhitelistCompleted has no subscribers.
        If (Not (Me.GetAdminWhitelistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAdminWhitelistCompleted(Me, New GetAdminWhitelistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateAdminWhitelist", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateAdminWhitelist(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateAdminWhitelistRequest As CreateAdminWhitelistRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateAdminWhitelistResponse
        ' Unlike the asynchronous form, this call blocks the calling thread until the
        ' CreateAdminWhitelist reply or a fault arrives.
        Dim results() As Object = Me.Invoke("CreateAdminWhitelist", New Object() {CreateAdminWhitelistRequest})
        Return CType(results(0),CreateAdminWhitelistResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateAdminWhitelistAsync(ByVal CreateAdminWhitelistRequest As CreateAdminWhitelistRequest)
        ' userState becomes Nothing, so handlers of CreateAdminWhitelistCompleted receive Nothing
        ' in UserState for calls started here.
        Me.CreateAdminWhitelistAsync(CreateAdminWhitelistRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateAdminWhitelistAsync(ByVal CreateAdminWhitelistRequest As CreateAdminWhitelistRequest, ByVal userState As Object)
        If (Me.CreateAdminWhitelistOperationCompleted Is Nothing) Then
            Me.CreateAdminWhitelistOperationCompleted = AddressOf Me.OnCreateAdminWhitelistOperationCompleted
        End If
        ' The operation name string selects the attributed CreateAdminWhitelist method for
        ' serialization. It has to match that function exactly, just as in the blocking form.
        Me.InvokeAsync("CreateAdminWhitelist", New Object() {CreateAdminWhitelistRequest}, Me.CreateAdminWhitelistOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateAdminWhitelistOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateAdminWhitelistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised through the completion path that InvokeAsync chose, so handlers
            ' run wherever the framework posts the callback, not necessarily on the starting
            ' thread.
            RaiseEvent CreateAdminWhitelistCompleted(Me, New CreateAdminWhitelistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/RemoveAdminWhitelist", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function RemoveAdminWhitelist(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal RemoveAdminWhitelistRequest As RemoveAdminWhitelistRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> RemoveAdminWhitelistResponse
        ' Results holds exactly one element for this single-return operation. That element is cast
        ' to RemoveAdminWhitelistResponse.
        Dim results() As Object = Me.Invoke("RemoveAdminWhitelist", New Object() {RemoveAdminWhitelistRequest})
        Return CType(results(0),RemoveAdminWhitelistResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveAdminWhitelistAsync(ByVal RemoveAdminWhitelistRequest As RemoveAdminWhitelistRequest)
        Me.RemoveAdminWhitelistAsync(RemoveAdminWhitelistRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveAdminWhitelistAsync(ByVal RemoveAdminWhitelistRequest As RemoveAdminWhitelistRequest, ByVal userState As Object)
        ' The delegate is built lazily so that no delegate exists for operations never started
        ' asynchronously on this instance.
        If (Me.RemoveAdminWhitelistOperationCompleted Is Nothing) Then
            Me.RemoveAdminWhitelistOperationCompleted = AddressOf Me.OnRemoveAdminWhitelistOperationCompleted
        End If
        Me.InvokeAsync("RemoveAdminWhitelist", New Object() {RemoveAdminWhitelistRequest}, Me.RemoveAdminWhitelistOperationCompleted, userState)
    End Sub
    
    Private Sub OnRemoveAdminWhitelistOperationCompleted(ByVal arg As Object)
        ' An asynchronous removal whose completion nobody observes still runs on the server. Only
        ' the local notification is skipped.
        If (Not (Me.RemoveAdminWhitelistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RemoveAdminWhitelistCompleted(Me, New RemoveAdminWhitelistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetItemSubscription", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetItemSubscription(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetItemSubscriptionRequest As SetItemSubscriptionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetItemSubscriptionResponse
        ' Invoke throws if the response cannot be deserialized, so a Nothing results array never
        ' reaches the indexing below under normal operation.
        Dim results() As Object = Me.Invoke("SetItemSubscription", New Object() {SetItemSubscriptionRequest})
        Return CType(results(0),SetItemSubscriptionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetItemSubscriptionAsync(ByVal SetItemSubscriptionRequest As SetItemSubscriptionRequest)
        ' This is a convenience overload for callers who do not need to correlate completions.
        Me.SetItemSubscriptionAsync(SetItemSubscriptionRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetItemSubscriptionAsync(ByVal SetItemSubscriptionRequest As SetItemSubscriptionRequest, ByVal userState As Object)
        If (Me.SetItemSubscriptionOperationCompleted Is Nothing) Then
            Me.SetItemSubscriptionOperationCompleted = AddressOf Me.OnSetItemSubscriptionOperationCompleted
        End If
        ' Several SetItemSubscriptionAsync calls may be outstanding at once. Each reports
        ' separately through the same event, distinguished only by userState.
        Me.InvokeAsync("SetItemSubscription", New Object() {SetItemSubscriptionRequest}, Me.SetItemSubscriptionOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetItemSubscriptionOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetItemSubscriptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and Error travel together, so handlers should check both before reading
            ' any result from the event args.
            RaiseEvent SetItemSubscriptionCompleted(Me, New SetItemSubscriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetItemPointAccount", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetItemPointAccount(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetItemPointAccountRequest As SetItemPointAccountRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetItemPointAccountResponse
        ' This is the last operation in the class and is built the same way: the bare request
        ' body, the authentication header from ApiAuthenticationValue and a single return slot.
        Dim results() As Object = Me.Invoke("SetItemPointAccount", New Object() {SetItemPointAccountRequest})
        Return CType(results(0),SetItemPointAccountResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetItemPointAccountAsync(ByVal SetItemPointAccountRequest As SetItemPointAccountRequest)
        ' The call is forwarded with Nothing as userState to the overload that does the real work.
        Me.SetItemPointAccountAsync(SetItemPointAccountRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetItemPointAccountAsync(ByVal SetItemPointAccountRequest As SetItemPointAccountRequest, ByVal userState As Object)
        ' The first call caches AddressOf OnSetItemPointAccountOperationCompleted. Every later
        ' SetItemPointAccountAsync call reuses that same delegate.
        If (Me.SetItemPointAccountOperationCompleted Is Nothing) Then
            Me.SetItemPointAccountOperationCompleted = AddressOf Me.OnSetItemPointAccountOperationCompleted
        End If
        ' If InvokeAsync itself fails to start the call, the exception is thrown here
        ' synchronously rather than delivered through the event.
        Me.InvokeAsync("SetItemPointAccount", New Object() {SetItemPointAccountRequest}, Me.SetItemPointAccountOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetItemPointAccountOperationCompleted(ByVal arg As Object)
        ' Subscribers are checked only at completion time, so attaching a handler before starting
        ' the call is what guarantees the result is seen.
        If (Not (Me.SetItemPointAccountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the raw Results array from the framework. The typed
            ' SetItemPointAccountResponse is expected in its first slot, as in the blocking form.
            RaiseEvent SetItemPointAccountCompleted(Me, New SetItemPointAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
