' Gives blocking and background forms of a set of remote SOAP operations, sending each request and
' reading each response as a literal XML element in the api namespace. Every operation has the
' same four parts. A function sends the request through the inherited Invoke and casts the first
' result. A one-argument Async overload forwards with no user state. A two-argument Async overload
' caches a completion delegate and starts InvokeAsync. A private handler turns the raw completion
' data into a typed event. The cached delegates and the completion events are shared by all calls
' of one operation on one client instance. Option Strict Off here permits late binding and
' implicit narrowing, but every conversion below is already an explicit CType.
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
    ''' The header attribute makes the protocol read the ApiAuthenticationValue member when each
    ''' call is sent and write it as a SOAP header, so changing that member affects later calls
    ''' only. Bare parameter style puts the request object itself in the body, not wrapped in an
    ''' element named after the method, and the action URI is sent as the SOAPAction value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetItemPrice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetItemPrice(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetItemPriceRequest As SetItemPriceRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetItemPriceResponse
        ' Invoke finds this method's attributes by the name string, so the string must stay equal
        ' to the function name. It serializes the one-element array as the body and blocks until
        ' the reply is parsed. A SOAP fault from the server arrives here as a SoapException, not
        ' as a response object.
        Dim results() As Object = Me.Invoke("SetItemPrice", New Object() {SetItemPriceRequest})
        ' Index 0 of the returned array holds the return value. CType on a Nothing slot yields
        ' Nothing rather than throwing, so callers should expect a null response if the body was
        ' empty.
        Return CType(results(0),SetItemPriceResponse)
    End Function
    
    ''' <summary>
    ''' Nothing as user state leaves the completion handler no way to tell this call from other
    ''' pending SetItemPrice calls on the same instance. Use the two-argument overload when several
    ''' run at once.
    ''' </summary>
    Public Overloads Sub SetItemPriceAsync(ByVal SetItemPriceRequest As SetItemPriceRequest)
        Me.SetItemPriceAsync(SetItemPriceRequest, Nothing)
    End Sub
    
    Public Overloads Sub SetItemPriceAsync(ByVal SetItemPriceRequest As SetItemPriceRequest, ByVal userState As Object)
        ' The delegate is built on the first async call and cached in the field, so later calls
        ' reuse it. Two threads racing here would each store an equivalent delegate.
        If (Me.SetItemPriceOperationCompleted Is Nothing) Then
            Me.SetItemPriceOperationCompleted = AddressOf Me.OnSetItemPriceOperationCompleted
        End If
        ' InvokeAsync returns at once. When the exchange ends, it calls the cached delegate with
        ' an InvokeCompletedEventArgs carrying the results, any exception, the cancelled flag and
        ' the userState given here.
        Me.InvokeAsync("SetItemPrice", New Object() {SetItemPriceRequest}, Me.SetItemPriceOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetItemPriceOperationCompleted(ByVal arg As Object)
        ' This reads the event's backing field. With no subscriber, the response and any error are
        ' dropped and nothing rethrows a failure from the background call.
        If (Not (Me.SetItemPriceCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync always handing this callback an
            ' InvokeCompletedEventArgs; a different argument type would throw InvalidCastException
            ' here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The exception travels as Error on the event args instead of being thrown, so
            ' subscribers must check Error and Cancelled before using the result.
            RaiseEvent SetItemPriceCompleted(Me, New SetItemPriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same header and literal bare binding as the other operations; only the action URI and the
    ''' element types differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetItemWarehouse", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetItemWarehouse(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetItemWarehouseRequest As SetItemWarehouseRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetItemWarehouseResponse
        ' For a reply holding one SetItemWarehouseResponse element, Invoke returns an array of
        ' length one, so results(0) is that object. There are no ByRef parameters to fill further
        ' slots.
        Dim results() As Object = Me.Invoke("SetItemWarehouse", New Object() {SetItemWarehouseRequest})
        Return CType(results(0),SetItemWarehouseResponse)
    End Function
    
    Public Overloads Sub SetItemWarehouseAsync(ByVal SetItemWarehouseRequest As SetItemWarehouseRequest)
        ' Forwards with a Nothing state; the typed event args will carry Nothing as UserState.
        Me.SetItemWarehouseAsync(SetItemWarehouseRequest, Nothing)
    End Sub
    
    Public Overloads Sub SetItemWarehouseAsync(ByVal SetItemWarehouseRequest As SetItemWarehouseRequest, ByVal userState As Object)
        ' The test keeps one delegate per operation for the life of this instance instead of
        ' allocating one per call.
        If (Me.SetItemWarehouseOperationCompleted Is Nothing) Then
            Me.SetItemWarehouseOperationCompleted = AddressOf Me.OnSetItemWarehouseOperationCompleted
        End If
        ' Each InvokeAsync call is an independent request. Several may be pending at once, and
        ' their completions can arrive in any order, so the userState is the only link back to the
        ' caller.
        Me.InvokeAsync("SetItemWarehouse", New Object() {SetItemWarehouseRequest}, Me.SetItemWarehouseOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetItemWarehouseOperationCompleted(ByVal arg As Object)
        ' RaiseEvent with no handlers would do nothing anyway. The explicit check also skips
        ' building the event-args object in that case.
        If (Not (Me.SetItemWarehouseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetItemWarehouseCompleted(Me, New SetItemWarehouseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetQualificationOverride", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetQualificationOverride(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetQualificationOverrideRequest As SetQualificationOverrideRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetQualificationOverrideResponse
        ' The request is sent exactly as built by the caller. Nothing here validates or defaults
        ' its fields, so missing values reach the server as omitted or default XML elements.
        Dim results() As Object = Me.Invoke("SetQualificationOverride", New Object() {SetQualificationOverrideRequest})
        Return CType(results(0),SetQualificationOverrideResponse)
    End Function
    
    Public Overloads Sub SetQualificationOverrideAsync(ByVal SetQualificationOverrideRequest As SetQualificationOverrideRequest)
        ' Equivalent to calling the two-argument overload with Nothing as state.
        Me.SetQualificationOverrideAsync(SetQualificationOverrideRequest, Nothing)
    End Sub
    
    Public Overloads Sub SetQualificationOverrideAsync(ByVal SetQualificationOverrideRequest As SetQualificationOverrideRequest, ByVal userState As Object)
        If (Me.SetQualificationOverrideOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so the cached delegate keeps routing completions
            ' through this client's own event.
            Me.SetQualificationOverrideOperationCompleted = AddressOf Me.OnSetQualificationOverrideOperationCompleted
        End If
        Me.InvokeAsync("SetQualificationOverride", New Object() {SetQualificationOverrideRequest}, Me.SetQualificationOverrideOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetQualificationOverrideOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetQualificationOverrideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event is raised on whatever context InvokeAsync uses to post the callback,
            ' which is the synchronization context current when the async call started, if there
            ' was one.
            RaiseEvent SetQualificationOverrideCompleted(Me, New SetQualificationOverrideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetSession", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetSession(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetSessionRequest As SetSessionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetSessionResponse
        ' This is a blocking network round trip. Calling it from a UI thread stalls that thread
        ' until the reply or a timeout arrives, which is what the Async overloads exist to avoid.
        Dim results() As Object = Me.Invoke("SetSession", New Object() {SetSessionRequest})
        Return CType(results(0),SetSessionResponse)
    End Function
    
    Public Overloads Sub SetSessionAsync(ByVal SetSessionRequest As SetSessionRequest)
        Me.SetSessionAsync(SetSessionRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The user state object is passed through untouched and returned in the completion args. It is
    ''' never sent to the server.
    ''' </summary>
    Public Overloads Sub SetSessionAsync(ByVal SetSessionRequest As SetSessionRequest, ByVal userState As Object)
        If (Me.SetSessionOperationCompleted Is Nothing) Then
            Me.SetSessionOperationCompleted = AddressOf Me.OnSetSessionOperationCompleted
        End If
        Me.InvokeAsync("SetSession", New Object() {SetSessionRequest}, Me.SetSessionOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSessionOperationCompleted(ByVal arg As Object)
        ' Handlers attached after InvokeAsync has started but before completion still receive the
        ' event, because the subscriber check happens only at completion time.
        If (Not (Me.SetSessionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetSessionCompleted(Me, New SetSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/StartSandbox", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function StartSandbox(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal StartSandboxRequest As StartSandboxRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> StartSandboxResponse
        ' A transport failure, such as a refused connection or a timeout, surfaces from Invoke as
        ' an exception before any cast is attempted.
        Dim results() As Object = Me.Invoke("StartSandbox", New Object() {StartSandboxRequest})
        Return CType(results(0),StartSandboxResponse)
    End Function
    
    Public Overloads Sub StartSandboxAsync(ByVal StartSandboxRequest As StartSandboxRequest)
        Me.StartSandboxAsync(StartSandboxRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate caching as the other operations; the field is specific to StartSandbox,
    ''' so its completions never reach another operation's event.
    ''' </summary>
    Public Overloads Sub StartSandboxAsync(ByVal StartSandboxRequest As StartSandboxRequest, ByVal userState As Object)
        If (Me.StartSandboxOperationCompleted Is Nothing) Then
            Me.StartSandboxOperationCompleted = AddressOf Me.OnStartSandboxOperationCompleted
        End If
        Me.InvokeAsync("StartSandbox", New Object() {StartSandboxRequest}, Me.StartSandboxOperationCompleted, userState)
    End Sub
    
    Private Sub OnStartSandboxOperationCompleted(ByVal arg As Object)
        If (Not (Me.StartSandboxCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Each completion creates a new typed args object, so handlers may keep it without it
            ' being overwritten by later calls.
            RaiseEvent StartSandboxCompleted(Me, New StartSandboxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/StopSandbox", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function StopSandbox(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal StopSandboxRequest As StopSandboxRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> StopSandboxResponse
        ' The method name string and the SOAP action attribute must stay in step with the service
        ' contract. Renaming the function without the string would make Invoke fail to find the
        ' method.
        Dim results() As Object = Me.Invoke("StopSandbox", New Object() {StopSandboxRequest})
        Return CType(results(0),StopSandboxResponse)
    End Function
    
    Public Overloads Sub StopSandboxAsync(ByVal StopSandboxRequest As StopSandboxRequest)
        Me.StopSandboxAsync(StopSandboxRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starting this while an earlier StopSandbox call is pending is allowed. Both share one
    ''' completion delegate and one event, so subscribers see two separate completions.
    ''' </summary>
    Public Overloads Sub StopSandboxAsync(ByVal StopSandboxRequest As StopSandboxRequest, ByVal userState As Object)
        If (Me.StopSandboxOperationCompleted Is Nothing) Then
            Me.StopSandboxOperationCompleted = AddressOf Me.OnStopSandboxOperationCompleted
        End If
        Me.InvokeAsync("StopSandbox", New Object() {StopSandboxRequest}, Me.StopSandboxOperationCompleted, userState)
    End Sub
    
    Private Sub OnStopSandboxOperationCompleted(ByVal arg As Object)
        If (Not (Me.StopSandboxCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is copied as reported by the protocol. A cancelled call still raises the
            ' event, with Cancelled set instead of a result.
            RaiseEvent StopSandboxCompleted(Me, New StopSandboxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateCalendarItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateCalendarItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateCalendarItemRequest As UpdateCalendarItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateCalendarItemResponse
        ' As with the other operations, the returned object is the server's deserialized reply,
        ' and any status it carries must be checked by the caller.
        Dim results() As Object = Me.Invoke("UpdateCalendarItem", New Object() {UpdateCalendarItemRequest})
        Return CType(results(0),UpdateCalendarItemResponse)
    End Function
    
    Public Overloads Sub UpdateCalendarItemAsync(ByVal UpdateCalendarItemRequest As UpdateCalendarItemRequest)
        Me.UpdateCalendarItemAsync(UpdateCalendarItemRequest, Nothing)
    End Sub
    
    Public Overloads Sub UpdateCalendarItemAsync(ByVal UpdateCalendarItemRequest As UpdateCalendarItemRequest, ByVal userState As Object)
        ' Lazily wires the handler once per instance; the field stays set for later calls.
        If (Me.UpdateCalendarItemOperationCompleted Is Nothing) Then
            Me.UpdateCalendarItemOperationCompleted = AddressOf Me.OnUpdateCalendarItemOperationCompleted
        End If
        Me.InvokeAsync("UpdateCalendarItem", New Object() {UpdateCalendarItemRequest}, Me.UpdateCalendarItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCalendarItemOperationCompleted(ByVal arg As Object)
        ' No subscriber means the completion is discarded silently, including any exception.
        If (Not (Me.UpdateCalendarItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateCalendarItemCompleted(Me, New UpdateCalendarItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateCustomerContact", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateCustomerContact(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateCustomerContactRequest As UpdateCustomerContactRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateCustomerContactResponse
        ' Only the request element is serialized in the body. The authentication header is added
        ' separately from the ApiAuthenticationValue member because of the header attribute above.
        Dim results() As Object = Me.Invoke("UpdateCustomerContact", New Object() {UpdateCustomerContactRequest})
        Return CType(results(0),UpdateCustomerContactResponse)
    End Function
    
    Public Overloads Sub UpdateCustomerContactAsync(ByVal UpdateCustomerContactRequest As UpdateCustomerContactRequest)
        Me.UpdateCustomerContactAsync(UpdateCustomerContactRequest, Nothing)
    End Sub
    
    Public Overloads Sub UpdateCustomerContactAsync(ByVal UpdateCustomerContactRequest As UpdateCustomerContactRequest, ByVal userState As Object)
        ' First use stores the delegate; later UpdateCustomerContact async calls skip the
        ' assignment.
        If (Me.UpdateCustomerContactOperationCompleted Is Nothing) Then
            Me.UpdateCustomerContactOperationCompleted = AddressOf Me.OnUpdateCustomerContactOperationCompleted
        End If
        Me.InvokeAsync("UpdateCustomerContact", New Object() {UpdateCustomerContactRequest}, Me.UpdateCustomerContactOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCustomerContactOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateCustomerContactCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed to the typed args unchanged, so the typed result
            ' property sees the same index-0 value the synchronous function casts.
            RaiseEvent UpdateCustomerContactCompleted(Me, New UpdateCustomerContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateCustomerExtended", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateCustomerExtended(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateCustomerExtendedRequest As UpdateCustomerExtendedRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateCustomerExtendedResponse
        ' Blocks like every synchronous operation here, and returns Nothing if the reply body
        ' deserializes to no object.
        Dim results() As Object = Me.Invoke("UpdateCustomerExtended", New Object() {UpdateCustomerExtendedRequest})
        Return CType(results(0),UpdateCustomerExtendedResponse)
    End Function
    
    Public Overloads Sub UpdateCustomerExtendedAsync(ByVal UpdateCustomerExtendedRequest As UpdateCustomerExtendedRequest)
        Me.UpdateCustomerExtendedAsync(UpdateCustomerExtendedRequest, Nothing)
    End Sub
    
    Public Overloads Sub UpdateCustomerExtendedAsync(ByVal UpdateCustomerExtendedRequest As UpdateCustomerExtendedRequest, ByVal userState As Object)
        If (Me.UpdateCustomerExtendedOperationCompleted Is Nothing) Then
            Me.UpdateCustomerExtendedOperationCompleted = AddressOf Me.OnUpdateCustomerExtendedOperationCompleted
        End If
        ' The operation name string selects the method whose attributes drive serialization,
        ' exactly as in the synchronous path.
        Me.InvokeAsync("UpdateCustomerExtended", New Object() {UpdateCustomerExtendedRequest}, Me.UpdateCustomerExtendedOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCustomerExtendedOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateCustomerExtendedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateCustomerExtendedCompleted(Me, New UpdateCustomerExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request and response types are named after the operation, and the XmlElement namespace
    ''' on both makes the serializer emit and expect elements in the api namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateCustomerLead", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateCustomerLead(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateCustomerLeadRequest As UpdateCustomerLeadRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateCustomerLeadResponse
        Dim results() As Object = Me.Invoke("UpdateCustomerLead", New Object() {UpdateCustomerLeadRequest})
        Return CType(results(0),UpdateCustomerLeadResponse)
    End Function
    
    Public Overloads Sub UpdateCustomerLeadAsync(ByVal UpdateCustomerLeadRequest As UpdateCustomerLeadRequest)
        Me.UpdateCustomerLeadAsync(UpdateCustomerLeadRequest, Nothing)
    End Sub
    
    Public Overloads Sub UpdateCustomerLeadAsync(ByVal UpdateCustomerLeadRequest As UpdateCustomerLeadRequest, ByVal userState As Object)
        ' Same caching rule as the other operations: create the delegate once, then reuse it.
        If (Me.UpdateCustomerLeadOperationCompleted Is Nothing) Then
            Me.UpdateCustomerLeadOperationCompleted = AddressOf Me.OnUpdateCustomerLeadOperationCompleted
        End If
        Me.InvokeAsync("UpdateCustomerLead", New Object() {UpdateCustomerLeadRequest}, Me.UpdateCustomerLeadOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCustomerLeadOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateCustomerLeadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers to UpdateCustomerLeadCompleted get results only through this event; the
            ' async path has no return value.
            RaiseEvent UpdateCustomerLeadCompleted(Me, New UpdateCustomerLeadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateEmailStatus", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateEmailStatus(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateEmailStatusRequest As UpdateEmailStatusRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateEmailStatusResponse
        ' A SOAP fault from the server surfaces here as a SoapException to the caller.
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
        ' Returns before the request is sent over the wire, so exceptions from the exchange appear
        ' only in the completion args.
        Me.InvokeAsync("UpdateEmailStatus", New Object() {UpdateEmailStatusRequest}, Me.UpdateEmailStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateEmailStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateEmailStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateEmailStatusCompleted(Me, New UpdateEmailStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateEmailTemplate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateEmailTemplate(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateEmailTemplateRequest As UpdateEmailTemplateRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateEmailTemplateResponse
        ' The result cast assumes the reply body maps to UpdateEmailTemplateResponse. A reply of
        ' another element type would fail during deserialization inside Invoke.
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
        ' The userState given here is handed back unchanged as UserState in the completion event.
        Me.InvokeAsync("UpdateEmailTemplate", New Object() {UpdateEmailTemplateRequest}, Me.UpdateEmailTemplateOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateEmailTemplateOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateEmailTemplateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateEmailTemplateCompleted(Me, New UpdateEmailTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation is UpdateExtendedDbEntity, but its element types are the shorter
    ''' UpdateEntityRequest and UpdateEntityResponse. The wire contract is fixed by these attribute
    ''' values and type names, not by the method name alone.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateExtendedDbEntity", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateExtendedDbEntity(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateEntityRequest As UpdateEntityRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateEntityResponse
        ' The string must match this function's name, UpdateExtendedDbEntity, not the request
        ' type's name, because Invoke finds the method metadata by method name.
        Dim results() As Object = Me.Invoke("UpdateExtendedDbEntity", New Object() {UpdateEntityRequest})
        Return CType(results(0),UpdateEntityResponse)
    End Function
    
    Public Overloads Sub UpdateExtendedDbEntityAsync(ByVal UpdateEntityRequest As UpdateEntityRequest)
        ' Forwards with Nothing, so completions of concurrent calls cannot be told apart.
        Me.UpdateExtendedDbEntityAsync(UpdateEntityRequest, Nothing)
    End Sub
    
    Public Overloads Sub UpdateExtendedDbEntityAsync(ByVal UpdateEntityRequest As UpdateEntityRequest, ByVal userState As Object)
        If (Me.UpdateExtendedDbEntityOperationCompleted Is Nothing) Then
            Me.UpdateExtendedDbEntityOperationCompleted = AddressOf Me.OnUpdateExtendedDbEntityOperationCompleted
        End If
        ' The operation name passed here must match the synchronous function's name, so the async
        ' call uses the same serialization settings.
        Me.InvokeAsync("UpdateExtendedDbEntity", New Object() {UpdateEntityRequest}, Me.UpdateExtendedDbEntityOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateExtendedDbEntityOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateExtendedDbEntityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args type keeps the operation's name, not the request's, matching the
            ' event it feeds.
            RaiseEvent UpdateExtendedDbEntityCompleted(Me, New UpdateExtendedDbEntityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateGuest", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateGuest(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateGuestRequest As UpdateGuestRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateGuestResponse
        ' Round trip identical in form to the other operations: serialize the request, block, and
        ' cast slot 0 of the results.
        Dim results() As Object = Me.Invoke("UpdateGuest", New Object() {UpdateGuestRequest})
        Return CType(results(0),UpdateGuestResponse)
    End Function
    
    Public Overloads Sub UpdateGuestAsync(ByVal UpdateGuestRequest As UpdateGuestRequest)
        Me.UpdateGuestAsync(UpdateGuestRequest, Nothing)
    End Sub
    
    Public Overloads Sub UpdateGuestAsync(ByVal UpdateGuestRequest As UpdateGuestRequest, ByVal userState As Object)
        ' Delegate caching is per instance. A second client object keeps its own fields and
        ' events.
        If (Me.UpdateGuestOperationCompleted Is Nothing) Then
            Me.UpdateGuestOperationCompleted = AddressOf Me.OnUpdateGuestOperationCompleted
        End If
        Me.InvokeAsync("UpdateGuest", New Object() {UpdateGuestRequest}, Me.UpdateGuestOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateGuestOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateGuestCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState reach subscribers unchanged from the protocol's
            ' completion data.
            RaiseEvent UpdateGuestCompleted(Me, New UpdateGuestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateItemRequest As UpdateItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateItemResponse
        ' The synchronous item update blocks until the reply is parsed. Faults arrive as
        ' exceptions, and a successful reply is cast from slot 0.
        Dim results() As Object = Me.Invoke("UpdateItem", New Object() {UpdateItemRequest})
        Return CType(results(0),UpdateItemResponse)
    End Function
    
    Public Overloads Sub UpdateItemAsync(ByVal UpdateItemRequest As UpdateItemRequest)
        ' Delegates to the two-argument overload with Nothing as user state, so all completion
        ' handling goes through that overload's cached delegate and event.
        Me.UpdateItemAsync(UpdateItemRequest, Nothing)
    End Sub
    
End Class
