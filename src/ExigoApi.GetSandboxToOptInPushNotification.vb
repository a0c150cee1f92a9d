' Calls each listed remote operation as a document-literal SOAP request over HTTP through the
' SoapHttpClientProtocol base class, sending one request object and getting back one response
' object. For each operation, a blocking method passes the request to Invoke and casts the first
' result. The two Async overloads start InvokeAsync, and a private callback later raises the
' matching Completed event. Calls share instance state: the ApiAuthenticationValue member sent as
' a SOAP header, one lazily built callback delegate per operation, and the event backing fields.
' Both the header member and the event handlers are read while a call runs, not when the instance
' is built.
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
    ''' The SoapHeader attribute makes Invoke read the instance member named ApiAuthenticationValue
    ''' at call time and write its value into the SOAP header, so a change to that member affects
    ''' every later request. Literal use with the Bare parameter style makes the request object
    ''' itself the body element, not a wrapper named after the method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetSandbox", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetSandbox(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetSandboxRequest As GetSandboxRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetSandboxResponse
        ' Invoke looks up this operation's serialization metadata by the name it is given, so the
        ' string must stay equal to the enclosing method's name. The one-element array matches the
        ' single Bare parameter. A server fault is thrown as a SoapException and an HTTP or
        ' network failure as a WebException, straight to the caller. The thread blocks until the
        ' reply arrives or the base class Timeout (100000 ms unless changed) runs out.
        Dim results() As Object = Me.Invoke("GetSandbox", New Object() {GetSandboxRequest})
        ' The reply's return value is element 0 of the array. CType passes Nothing through
        ' unchanged and throws InvalidCastException for any other type, so callers get either a
        ' GetSandboxResponse or Nothing.
        Return CType(results(0),GetSandboxResponse)
    End Function
    
    ''' <summary>
    ''' Forwarding with Nothing means the handler sees e.UserState = Nothing and cannot tell several
    ''' stateless calls apart. Use the two-argument overload to tag each call.
    ''' </summary>
    Public Overloads Sub GetSandboxAsync(ByVal GetSandboxRequest As GetSandboxRequest)
        Me.GetSandboxAsync(GetSandboxRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetSandboxAsync(ByVal GetSandboxRequest As GetSandboxRequest, ByVal userState As Object)
        ' The callback delegate is built once per client instance and then reused. Every later
        ' GetSandbox async call, whatever its userState, completes through the same
        ' OnGetSandboxOperationCompleted, which relies on the state object to say which call
        ' finished.
        If (Me.GetSandboxOperationCompleted Is Nothing) Then
            Me.GetSandboxOperationCompleted = AddressOf Me.OnGetSandboxOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply or failure is in, the base class calls the
        ' delegate with an InvokeCompletedEventArgs, posted through the synchronization context
        ' captured here, so in a UI app the handler runs on the thread that started the call.
        ' Example: GetSandboxAsync(r) forwards to GetSandboxAsync(r, Nothing); on the first call
        ' the field is Nothing, so it is filled; then InvokeAsync sends r.
        Me.InvokeAsync("GetSandbox", New Object() {GetSandboxRequest}, Me.GetSandboxOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSandboxOperationCompleted(ByVal arg As Object)
        ' GetSandboxCompletedEvent is the hidden delegate field Visual Basic generates for the
        ' GetSandboxCompleted event. It is Nothing while no handler is attached, and this check
        ' then skips building event arguments. Handlers are read here, at completion, so a handler
        ' added after the call starts but before the reply arrives still fires.
        If (Not (Me.GetSandboxCompletedEvent) Is Nothing) Then
            ' The base class hands this callback its InvokeCompletedEventArgs typed as Object, so
            ' the cast is needed to reach Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and the caller's userState pass into the event arguments
            ' exactly as the base class produced them. On a failure, Error is set and Results may
            ' hold no response, so a handler should check Error and Cancelled before reading a
            ' result.
            RaiseEvent GetSandboxCompleted(Me, New GetSandboxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like every operation here, the request and response elements are qualified with the
    ''' api.exigo.com namespace through XmlElementAttribute, and the XML exchanged with the server
    ''' is matched against that namespace when it is written and read.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetSession", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetSession(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetSessionRequest As GetSessionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetSessionResponse
        ' Worked example: for a filled GetSessionRequest s, the request body holds s serialized as
        ' its single element, and Invoke returns a one-element array holding the deserialized
        ' response, which the next line takes at index 0.
        Dim results() As Object = Me.Invoke("GetSession", New Object() {GetSessionRequest})
        ' Nothing is validated or caught here. Whatever the base class deserialized is returned,
        ' and any exception from Invoke propagates to the caller.
        Return CType(results(0),GetSessionResponse)
    End Function
    
    ''' <summary>
    ''' The base class keys pending async calls by userState and counts Nothing as one key. A second
    ''' stateless GetSessionAsync started while the first is still pending is rejected with an
    ''' ArgumentException, so concurrent calls need distinct state objects.
    ''' </summary>
    Public Overloads Sub GetSessionAsync(ByVal GetSessionRequest As GetSessionRequest)
        Me.GetSessionAsync(GetSessionRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetSessionAsync(ByVal GetSessionRequest As GetSessionRequest, ByVal userState As Object)
        ' Testing the field first keeps one delegate for the life of the client instead of
        ' allocating one per call. The delegate points back at this instance, so completion events
        ' are raised on the client that started the call.
        If (Me.GetSessionOperationCompleted Is Nothing) Then
            Me.GetSessionOperationCompleted = AddressOf Me.OnGetSessionOperationCompleted
        End If
        ' userState travels untouched with the pending call and returns as e.UserState. The same
        ' value can be passed to the base CancelAsync method to cancel this call while it is still
        ' pending.
        Me.InvokeAsync("GetSession", New Object() {GetSessionRequest}, Me.GetSessionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each GetSessionAsync call that completes, on success and on failure alike. An
    ''' exception is delivered in Error rather than thrown.
    ''' </summary>
    Private Sub OnGetSessionOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSessionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Me is passed as sender, so one handler attached to several client instances can tell
            ' which instance finished.
            RaiseEvent GetSessionCompleted(Me, New GetSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAPAction value, formed from the service namespace and the operation name, goes into
    ''' the HTTP SOAPAction header and has to keep matching the operation the server exposes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetShipMethods", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetShipMethods(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetShipMethodsRequest As GetShipMethodsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetShipMethodsResponse
        ' This blocks the calling thread for the whole round trip. On a UI thread,
        ' GetShipMethodsAsync avoids that, and its handler runs back on the starting thread.
        Dim results() As Object = Me.Invoke("GetShipMethods", New Object() {GetShipMethodsRequest})
        Return CType(results(0),GetShipMethodsResponse)
    End Function
    
    Public Overloads Sub GetShipMethodsAsync(ByVal GetShipMethodsRequest As GetShipMethodsRequest)
        Me.GetShipMethodsAsync(GetShipMethodsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetShipMethodsAsync(ByVal GetShipMethodsRequest As GetShipMethodsRequest, ByVal userState As Object)
        If (Me.GetShipMethodsOperationCompleted Is Nothing) Then
            ' AddressOf yields the SendOrPostCallback that InvokeAsync expects. The field keeps it
            ' after the first call, so this branch runs at most once per instance unless the field
            ' is cleared.
            Me.GetShipMethodsOperationCompleted = AddressOf Me.OnGetShipMethodsOperationCompleted
        End If
        Me.InvokeAsync("GetShipMethods", New Object() {GetShipMethodsRequest}, Me.GetShipMethodsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetShipMethodsOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome, including any error, is dropped here, so
        ' fire-and-forget calls never surface a failure.
        If (Not (Me.GetShipMethodsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetShipMethodsCompletedEventArgs receives the raw results array. Turning it into a
            ' typed response is left to that class and to the handler.
            RaiseEvent GetShipMethodsCompleted(Me, New GetShipMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Example: a GetShoppingCartRequest passed here yields one SOAP request whose body is that
    ''' object and whose header carries the ApiAuthenticationValue member. The reply body is then
    ''' read back as a GetShoppingCartResponse.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetShoppingCart", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetShoppingCart(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetShoppingCartRequest As GetShoppingCartRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetShoppingCartResponse
        Dim results() As Object = Me.Invoke("GetShoppingCart", New Object() {GetShoppingCartRequest})
        Return CType(results(0),GetShoppingCartResponse)
    End Function
    
    Public Overloads Sub GetShoppingCartAsync(ByVal GetShoppingCartRequest As GetShoppingCartRequest)
        Me.GetShoppingCartAsync(GetShoppingCartRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Several GetShoppingCartAsync calls can be pending at once only if each has its own
    ''' userState, and that value is also how their completions are told apart in the handler.
    ''' </summary>
    Public Overloads Sub GetShoppingCartAsync(ByVal GetShoppingCartRequest As GetShoppingCartRequest, ByVal userState As Object)
        If (Me.GetShoppingCartOperationCompleted Is Nothing) Then
            Me.GetShoppingCartOperationCompleted = AddressOf Me.OnGetShoppingCartOperationCompleted
        End If
        Me.InvokeAsync("GetShoppingCart", New Object() {GetShoppingCartRequest}, Me.GetShoppingCartOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetShoppingCartOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetShoppingCartCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Attached handlers run one after another in the order they were added, and all of
            ' them receive this same event-arguments object.
            RaiseEvent GetShoppingCartCompleted(Me, New GetShoppingCartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetSubscription", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetSubscription(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetSubscriptionRequest As GetSubscriptionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetSubscriptionResponse
        ' The parameters array lines up by position with the method's parameters. Here that is one
        ' element, GetSubscriptionRequest, at index 0.
        Dim results() As Object = Me.Invoke("GetSubscription", New Object() {GetSubscriptionRequest})
        Return CType(results(0),GetSubscriptionResponse)
    End Function
    
    Public Overloads Sub GetSubscriptionAsync(ByVal GetSubscriptionRequest As GetSubscriptionRequest)
        Me.GetSubscriptionAsync(GetSubscriptionRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetSubscriptionAsync(ByVal GetSubscriptionRequest As GetSubscriptionRequest, ByVal userState As Object)
        If (Me.GetSubscriptionOperationCompleted Is Nothing) Then
            Me.GetSubscriptionOperationCompleted = AddressOf Me.OnGetSubscriptionOperationCompleted
        End If
        ' InvokeAsync can throw on the calling thread before anything is sent, for example on a
        ' duplicate pending userState. Errors can therefore appear both here, as exceptions, and
        ' later in e.Error.
        Me.InvokeAsync("GetSubscription", New Object() {GetSubscriptionRequest}, Me.GetSubscriptionOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSubscriptionOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSubscriptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' An exception thrown by a handler is not caught here. It surfaces on the thread, or
            ' in the synchronization context, where the base class ran this callback.
            RaiseEvent GetSubscriptionCompleted(Me, New GetSubscriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetSubscriptions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetSubscriptions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetSubscriptionsRequest As GetSubscriptionsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetSubscriptionsResponse
        ' GetSubscriptions and GetSubscription are separate operations with their own action
        ' strings, request and response types, delegate fields and events. Swapping one of these
        ' strings would send the wrong operation.
        Dim results() As Object = Me.Invoke("GetSubscriptions", New Object() {GetSubscriptionsRequest})
        Return CType(results(0),GetSubscriptionsResponse)
    End Function
    
    Public Overloads Sub GetSubscriptionsAsync(ByVal GetSubscriptionsRequest As GetSubscriptionsRequest)
        Me.GetSubscriptionsAsync(GetSubscriptionsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetSubscriptionsAsync(ByVal GetSubscriptionsRequest As GetSubscriptionsRequest, ByVal userState As Object)
        ' Each operation owns its delegate field and event, so completions never cross over: a
        ' GetSubscriptions reply reaches only GetSubscriptionsCompleted handlers.
        If (Me.GetSubscriptionsOperationCompleted Is Nothing) Then
            Me.GetSubscriptionsOperationCompleted = AddressOf Me.OnGetSubscriptionsOperationCompleted
        End If
        Me.InvokeAsync("GetSubscriptions", New Object() {GetSubscriptionsRequest}, Me.GetSubscriptionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSubscriptionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSubscriptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSubscriptionsCompleted(Me, New GetSubscriptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetUpline", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetUpline(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetUplineRequest As GetUplineRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetUplineResponse
        Dim results() As Object = Me.Invoke("GetUpline", New Object() {GetUplineRequest})
        Return CType(results(0),GetUplineResponse)
    End Function
    
    Public Overloads Sub GetUplineAsync(ByVal GetUplineRequest As GetUplineRequest)
        Me.GetUplineAsync(GetUplineRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Example: GetUplineAsync(a, 7) followed by GetUplineAsync(b, 8) can both be pending. Their
    ''' completions come back with e.UserState 7 and 8, in whatever order the replies arrive.
    ''' </summary>
    Public Overloads Sub GetUplineAsync(ByVal GetUplineRequest As GetUplineRequest, ByVal userState As Object)
        If (Me.GetUplineOperationCompleted Is Nothing) Then
            Me.GetUplineOperationCompleted = AddressOf Me.OnGetUplineOperationCompleted
        End If
        Me.InvokeAsync("GetUpline", New Object() {GetUplineRequest}, Me.GetUplineOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUplineOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUplineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUplineCompleted(Me, New GetUplineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetUserPermissions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetUserPermissions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetUserPermissionsRequest As GetUserPermissionsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetUserPermissionsResponse
        ' The base class applies its current Url and other connection settings when Invoke runs,
        ' so changing Url between calls redirects only later calls.
        Dim results() As Object = Me.Invoke("GetUserPermissions", New Object() {GetUserPermissionsRequest})
        Return CType(results(0),GetUserPermissionsResponse)
    End Function
    
    Public Overloads Sub GetUserPermissionsAsync(ByVal GetUserPermissionsRequest As GetUserPermissionsRequest)
        Me.GetUserPermissionsAsync(GetUserPermissionsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetUserPermissionsAsync(ByVal GetUserPermissionsRequest As GetUserPermissionsRequest, ByVal userState As Object)
        If (Me.GetUserPermissionsOperationCompleted Is Nothing) Then
            Me.GetUserPermissionsOperationCompleted = AddressOf Me.OnGetUserPermissionsOperationCompleted
        End If
        Me.InvokeAsync("GetUserPermissions", New Object() {GetUserPermissionsRequest}, Me.GetUserPermissionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserPermissionsOperationCompleted(ByVal arg As Object)
        ' The check and the raise read the backing field at the moment of completion, not when
        ' GetUserPermissionsAsync started.
        If (Not (Me.GetUserPermissionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserPermissionsCompleted(Me, New GetUserPermissionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetVolumes", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetVolumes(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetVolumesRequest As GetVolumesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetVolumesResponse
        Dim results() As Object = Me.Invoke("GetVolumes", New Object() {GetVolumesRequest})
        ' The cast is the only type check on the reply. The response object is handed back as
        ' deserialized, with none of its fields checked here.
        Return CType(results(0),GetVolumesResponse)
    End Function
    
    Public Overloads Sub GetVolumesAsync(ByVal GetVolumesRequest As GetVolumesRequest)
        Me.GetVolumesAsync(GetVolumesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetVolumesAsync(ByVal GetVolumesRequest As GetVolumesRequest, ByVal userState As Object)
        If (Me.GetVolumesOperationCompleted Is Nothing) Then
            Me.GetVolumesOperationCompleted = AddressOf Me.OnGetVolumesOperationCompleted
        End If
        Me.InvokeAsync("GetVolumes", New Object() {GetVolumesRequest}, Me.GetVolumesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetVolumesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetVolumesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetVolumesCompleted(Me, New GetVolumesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetWarehouses", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetWarehouses(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetWarehousesRequest As GetWarehousesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetWarehousesResponse
        Dim results() As Object = Me.Invoke("GetWarehouses", New Object() {GetWarehousesRequest})
        Return CType(results(0),GetWarehousesResponse)
    End Function
    
    Public Overloads Sub GetWarehousesAsync(ByVal GetWarehousesRequest As GetWarehousesRequest)
        Me.GetWarehousesAsync(GetWarehousesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetWarehousesAsync(ByVal GetWarehousesRequest As GetWarehousesRequest, ByVal userState As Object)
        If (Me.GetWarehousesOperationCompleted Is Nothing) Then
            Me.GetWarehousesOperationCompleted = AddressOf Me.OnGetWarehousesOperationCompleted
        End If
        ' The request object is placed in the parameters array by reference, and it is serialized
        ' after InvokeAsync returns. Changing it before the call completes can change what is
        ' sent.
        Me.InvokeAsync("GetWarehouses", New Object() {GetWarehousesRequest}, Me.GetWarehousesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWarehousesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetWarehousesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetWarehousesCompleted(Me, New GetWarehousesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/LoginCustomer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function LoginCustomer(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal LoginCustomerRequest As LoginCustomerRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> LoginCustomerResponse
        ' The request goes out with the header member's current value. This code stores nothing
        ' from LoginCustomerResponse, so any value later calls need from it must be kept and
        ' passed on by the caller.
        Dim results() As Object = Me.Invoke("LoginCustomer", New Object() {LoginCustomerRequest})
        Return CType(results(0),LoginCustomerResponse)
    End Function
    
    Public Overloads Sub LoginCustomerAsync(ByVal LoginCustomerRequest As LoginCustomerRequest)
        Me.LoginCustomerAsync(LoginCustomerRequest, Nothing)
    End Sub
    
    Public Overloads Sub LoginCustomerAsync(ByVal LoginCustomerRequest As LoginCustomerRequest, ByVal userState As Object)
        If (Me.LoginCustomerOperationCompleted Is Nothing) Then
            Me.LoginCustomerOperationCompleted = AddressOf Me.OnLoginCustomerOperationCompleted
        End If
        Me.InvokeAsync("LoginCustomer", New Object() {LoginCustomerRequest}, Me.LoginCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OnLoginCustomerOperationCompleted(ByVal arg As Object)
        If (Not (Me.LoginCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LoginCustomerCompleted(Me, New LoginCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/MergeCustomer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function MergeCustomer(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal MergeCustomerRequest As MergeCustomerRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> MergeCustomerResponse
        ' Invoke makes a single attempt with no retry. A transport failure after the request has
        ' gone out does not show whether the server processed it, which matters before resending a
        ' request that changes data.
        Dim results() As Object = Me.Invoke("MergeCustomer", New Object() {MergeCustomerRequest})
        Return CType(results(0),MergeCustomerResponse)
    End Function
    
    Public Overloads Sub MergeCustomerAsync(ByVal MergeCustomerRequest As MergeCustomerRequest)
        Me.MergeCustomerAsync(MergeCustomerRequest, Nothing)
    End Sub
    
    Public Overloads Sub MergeCustomerAsync(ByVal MergeCustomerRequest As MergeCustomerRequest, ByVal userState As Object)
        If (Me.MergeCustomerOperationCompleted Is Nothing) Then
            Me.MergeCustomerOperationCompleted = AddressOf Me.OnMergeCustomerOperationCompleted
        End If
        ' The operation name here must match the one in MergeCustomer above, so that the async and
        ' blocking paths use the same metadata and SOAPAction.
        Me.InvokeAsync("MergeCustomer", New Object() {MergeCustomerRequest}, Me.MergeCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OnMergeCustomerOperationCompleted(ByVal arg As Object)
        If (Not (Me.MergeCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MergeCustomerCompleted(Me, New MergeCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/MoveCustomerFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function MoveCustomerFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal MoveCustomerFileRequest As MoveCustomerFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> MoveCustomerFileResponse
        Dim results() As Object = Me.Invoke("MoveCustomerFile", New Object() {MoveCustomerFileRequest})
        Return CType(results(0),MoveCustomerFileResponse)
    End Function
    
    Public Overloads Sub MoveCustomerFileAsync(ByVal MoveCustomerFileRequest As MoveCustomerFileRequest)
        Me.MoveCustomerFileAsync(MoveCustomerFileRequest, Nothing)
    End Sub
    
    Public Overloads Sub MoveCustomerFileAsync(ByVal MoveCustomerFileRequest As MoveCustomerFileRequest, ByVal userState As Object)
        If (Me.MoveCustomerFileOperationCompleted Is Nothing) Then
            Me.MoveCustomerFileOperationCompleted = AddressOf Me.OnMoveCustomerFileOperationCompleted
        End If
        Me.InvokeAsync("MoveCustomerFile", New Object() {MoveCustomerFileRequest}, Me.MoveCustomerFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnMoveCustomerFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.MoveCustomerFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The userState given to MoveCustomerFileAsync comes back here unchanged, even when
            ' the call failed, so the handler can still match the failure to its request.
            RaiseEvent MoveCustomerFileCompleted(Me, New MoveCustomerFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/MoveEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function MoveEmail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal MoveEmailRequest As MoveEmailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> MoveEmailResponse
        Dim results() As Object = Me.Invoke("MoveEmail", New Object() {MoveEmailRequest})
        Return CType(results(0),MoveEmailResponse)
    End Function
    
    Public Overloads Sub MoveEmailAsync(ByVal MoveEmailRequest As MoveEmailRequest)
        Me.MoveEmailAsync(MoveEmailRequest, Nothing)
    End Sub
    
    Public Overloads Sub MoveEmailAsync(ByVal MoveEmailRequest As MoveEmailRequest, ByVal userState As Object)
        ' The field is read and written without a lock. Calls from several threads that start at
        ' once may each build a delegate, but every such delegate targets the same callback.
        If (Me.MoveEmailOperationCompleted Is Nothing) Then
            Me.MoveEmailOperationCompleted = AddressOf Me.OnMoveEmailOperationCompleted
        End If
        Me.InvokeAsync("MoveEmail", New Object() {MoveEmailRequest}, Me.MoveEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnMoveEmailOperationCompleted(ByVal arg As Object)
        If (Not (Me.MoveEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MoveEmailCompleted(Me, New MoveEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/OptInEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function OptInEmail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal OptInEmailRequest As OptInEmailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> OptInEmailResponse
        Dim results() As Object = Me.Invoke("OptInEmail", New Object() {OptInEmailRequest})
        Return CType(results(0),OptInEmailResponse)
    End Function
    
    Public Overloads Sub OptInEmailAsync(ByVal OptInEmailRequest As OptInEmailRequest)
        Me.OptInEmailAsync(OptInEmailRequest, Nothing)
    End Sub
    
    Public Overloads Sub OptInEmailAsync(ByVal OptInEmailRequest As OptInEmailRequest, ByVal userState As Object)
        If (Me.OptInEmailOperationCompleted Is Nothing) Then
            Me.OptInEmailOperationCompleted = AddressOf Me.OnOptInEmailOperationCompleted
        End If
        ' Like the other async starts, this only queues the request. Results, errors and
        ' cancellation all arrive later through OnOptInEmailOperationCompleted.
        Me.InvokeAsync("OptInEmail", New Object() {OptInEmailRequest}, Me.OptInEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnOptInEmailOperationCompleted(ByVal arg As Object)
        If (Not (Me.OptInEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OptInEmailCompleted(Me, New OptInEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation has only a blocking form, so each call ties up the calling thread until the
    ''' reply arrives or the Timeout runs out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/OptInPushNotification", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function OptInPushNotification(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal optInPushNotificationRequest As OptInPushNotificationRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> OptInPushNotificationResponse
        ' The string passed to Invoke matches the method name OptInPushNotification, even though
        ' the parameter name differs in case, because the base class looks up the method, not the
        ' parameter.
        Dim results() As Object = Me.Invoke("OptInPushNotification", New Object() {optInPushNotificationRequest})
        ' As with the other operations, a reply of a different type throws InvalidCastException
        ' here, and Nothing passes through to the caller.
        Return CType(results(0),OptInPushNotificationResponse)
    End Function
    
End Class
