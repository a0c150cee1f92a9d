' Sends a set of remote SOAP operations from the client side, each in a blocking form and an
' event-based asynchronous form built on the inherited SoapHttpClientProtocol. A blocking call
' hands one request object to Invoke as the bare body element, with the ApiAuthenticationValue
' member sent as a SOAP header, and casts the first result to the operation's response type. An
' asynchronous call first makes sure a per-operation completion delegate exists, then starts
' InvokeAsync with the caller's userState. When the call finishes, that delegate turns the
' library's InvokeCompletedEventArgs into the operation's own completed-event arguments and raises
' the matching event. Callers attach a handler to the Completed event before starting an Async
' call, or they read the return value directly.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ExigoApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub ChargeCreditCardOnFileAsync(ByVal ChargeCreditCardOnFileRequest As ChargeCreditCardOnFileRequest, ByVal userState As Object)
        ' The completion delegate is built on the first asynchronous call of this operation and
        ' kept in a field, so later calls reuse the same instance and no new delegate is allocated
        ' each time.
        If (Me.ChargeCreditCardOnFileOperationCompleted Is Nothing) Then
            Me.ChargeCreditCardOnFileOperationCompleted = AddressOf Me.OnChargeCreditCardOnFileOperationCompleted
        End If
        ' InvokeAsync returns at once. The request goes in a one-element array because the
        ' operation takes a single bare body element. userState travels with the call, comes back
        ' in the completed event, and can be passed to CancelAsync to cancel this particular call.
        Me.InvokeAsync("ChargeCreditCardOnFile", New Object() {ChargeCreditCardOnFileRequest}, Me.ChargeCreditCardOnFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync calls this when the request finishes, posting it through the synchronization
    ''' context captured when the call started, so in a UI application it runs on the thread that
    ''' began the call.
    ''' </summary>
    Private Sub OnChargeCreditCardOnFileOperationCompleted(ByVal arg As Object)
        ' ChargeCreditCardOnFileCompletedEvent is the hidden delegate field Visual Basic declares
        ' for the event. It is Nothing while no handler is attached, and in that case the outcome
        ' is dropped without building any event arguments.
        If (Not (Me.ChargeCreditCardOnFileCompletedEvent) Is Nothing) Then
            ' The cast holds because the library hands this callback an InvokeCompletedEventArgs
            ' boxed as Object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged, so handlers see the
            ' same failure and cancellation flags the library reported, together with the state
            ' object the caller supplied.
            RaiseEvent ChargeCreditCardOnFileCompleted(Me, New ChargeCreditCardOnFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ChargeCreditCardToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ChargeCreditCardToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal ChargeCreditCardTokenRequest As ChargeCreditCardTokenRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ChargeCreditCardResponse
        ' Invoke blocks until the response arrives. A SOAP fault returned by the server is thrown
        ' here as a SoapException instead of coming back as a value.
        Dim results() As Object = Me.Invoke("ChargeCreditCardToken", New Object() {ChargeCreditCardTokenRequest})
        ' Invoke returns the return value first, followed by any out parameters. This operation
        ' has none, so the results array has one element, and index 0 holds the deserialized
        ' ChargeCreditCardResponse.
        Return CType(results(0),ChargeCreditCardResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ChargeCreditCardTokenAsync(ByVal ChargeCreditCardTokenRequest As ChargeCreditCardTokenRequest)
        ' This overload passes Nothing as userState, so the completion carries no caller state,
        ' and several overlapping calls started this way cannot be matched to their requests by
        ' state.
        Me.ChargeCreditCardTokenAsync(ChargeCreditCardTokenRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChargeCreditCardTokenAsync(ByVal ChargeCreditCardTokenRequest As ChargeCreditCardTokenRequest, ByVal userState As Object)
        ' The delegate field for ChargeCreditCardToken is set once here and is then shared by
        ' every later asynchronous call of this operation on this instance.
        If (Me.ChargeCreditCardTokenOperationCompleted Is Nothing) Then
            Me.ChargeCreditCardTokenOperationCompleted = AddressOf Me.OnChargeCreditCardTokenOperationCompleted
        End If
        ' The operation name string must match the name of the method carrying the
        ' SoapDocumentMethod attribute, because the library uses it to find the SOAPAction and the
        ' serialization settings.
        Me.InvokeAsync("ChargeCreditCardToken", New Object() {ChargeCreditCardTokenRequest}, Me.ChargeCreditCardTokenOperationCompleted, userState)
    End Sub
    
    Private Sub OnChargeCreditCardTokenOperationCompleted(ByVal arg As Object)
        ' The completed event is raised only if at least one handler is attached. Attaching a
        ' handler after the call has finished does not bring back the missed result.
        If (Not (Me.ChargeCreditCardTokenCompletedEvent) Is Nothing) Then
            ' The boxed argument is unwrapped to reach the raw results array and the error, cancel
            ' and state fields.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed argument class receives the raw Results array; the response sits at index
            ' 0, as in the blocking form.
            RaiseEvent ChargeCreditCardTokenCompleted(Me, New ChargeCreditCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ChargeCreditCardTokenOnFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ChargeCreditCardTokenOnFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal ChargeCreditCardTokenOnFileRequest As ChargeCreditCardTokenOnFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ChargeCreditCardResponse
        ' ChargeCreditCardTokenOnFile shares the ChargeCreditCardResponse type with the other two
        ' charge calls that return it, so code reading the response can be reused across them.
        Dim results() As Object = Me.Invoke("ChargeCreditCardTokenOnFile", New Object() {ChargeCreditCardTokenOnFileRequest})
        ' With no out parameters, the results array again has one element; the element is cast
        ' straight to the response type.
        Return CType(results(0),ChargeCreditCardResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ChargeCreditCardTokenOnFileAsync(ByVal ChargeCreditCardTokenOnFileRequest As ChargeCreditCardTokenOnFileRequest)
        ' The state-less shortcut forwards to the two-argument overload with Nothing, so both
        ' entry points share one code path.
        Me.ChargeCreditCardTokenOnFileAsync(ChargeCreditCardTokenOnFileRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChargeCreditCardTokenOnFileAsync(ByVal ChargeCreditCardTokenOnFileRequest As ChargeCreditCardTokenOnFileRequest, ByVal userState As Object)
        ' The completion delegate is created lazily, the same way as for the other operations, and
        ' points at the handler below.
        If (Me.ChargeCreditCardTokenOnFileOperationCompleted Is Nothing) Then
            Me.ChargeCreditCardTokenOnFileOperationCompleted = AddressOf Me.OnChargeCreditCardTokenOnFileOperationCompleted
        End If
        ' The request object is not copied before the call starts, so changing it before the
        ' asynchronous send finishes may change what is serialized.
        Me.InvokeAsync("ChargeCreditCardTokenOnFile", New Object() {ChargeCreditCardTokenOnFileRequest}, Me.ChargeCreditCardTokenOnFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnChargeCreditCardTokenOnFileOperationCompleted(ByVal arg As Object)
        ' When no handler is attached to ChargeCreditCardTokenOnFileCompleted, the finished call
        ' is ignored, including any error it carried.
        If (Not (Me.ChargeCreditCardTokenOnFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ChargeCreditCardTokenOnFileCompleted(Me, New ChargeCreditCardTokenOnFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ChargePriorAuthorization", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ChargePriorAuthorization(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal ChargePriorAuthorizationRequest As ChargePriorAuthorizationRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ChargeCreditCardResponse
        ' The SOAP header member is sent with this request too, because the SoapHeader attribute
        ' above is repeated on each operation and does not apply across the class.
        Dim results() As Object = Me.Invoke("ChargePriorAuthorization", New Object() {ChargePriorAuthorizationRequest})
        ' The result is cast to ChargeCreditCardResponse, the same response type used by the token
        ' charge calls above.
        Return CType(results(0),ChargeCreditCardResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ChargePriorAuthorizationAsync(ByVal ChargePriorAuthorizationRequest As ChargePriorAuthorizationRequest)
        ' This is the same stateless shortcut: it calls the two-argument overload with userState
        ' set to Nothing.
        Me.ChargePriorAuthorizationAsync(ChargePriorAuthorizationRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChargePriorAuthorizationAsync(ByVal ChargePriorAuthorizationRequest As ChargePriorAuthorizationRequest, ByVal userState As Object)
        ' The ChargePriorAuthorization delegate field starts as Nothing, and this check fills it
        ' only the first time an asynchronous call is made.
        If (Me.ChargePriorAuthorizationOperationCompleted Is Nothing) Then
            Me.ChargePriorAuthorizationOperationCompleted = AddressOf Me.OnChargePriorAuthorizationOperationCompleted
        End If
        ' The call is queued without waiting. Its outcome arrives only through
        ' ChargePriorAuthorizationCompleted.
        Me.InvokeAsync("ChargePriorAuthorization", New Object() {ChargePriorAuthorizationRequest}, Me.ChargePriorAuthorizationOperationCompleted, userState)
    End Sub
    
    Private Sub OnChargePriorAuthorizationOperationCompleted(ByVal arg As Object)
        ' The null test on the backing field skips building event arguments when nobody is
        ' listening.
        If (Not (Me.ChargePriorAuthorizationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ChargePriorAuthorizationCompleted(Me, New ChargePriorAuthorizationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ChargeWalletAccount", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ChargeWalletAccount(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal ChargeWalletAccountRequest As ChargeWalletAccountRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ChargeWalletAccountResponse
        ' With the bare parameter style and literal use, the request object is serialized as the
        ' whole SOAP body element in the given XML namespace, with no wrapper element named after
        ' the method.
        Dim results() As Object = Me.Invoke("ChargeWalletAccount", New Object() {ChargeWalletAccountRequest})
        ' The response is cast to ChargeWalletAccountResponse, a type also returned by
        ' ChargeWalletAccountOnFile.
        Return CType(results(0),ChargeWalletAccountResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ChargeWalletAccountAsync(ByVal ChargeWalletAccountRequest As ChargeWalletAccountRequest)
        ' This forwards to the overload below with Nothing as the state object.
        Me.ChargeWalletAccountAsync(ChargeWalletAccountRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChargeWalletAccountAsync(ByVal ChargeWalletAccountRequest As ChargeWalletAccountRequest, ByVal userState As Object)
        ' The first asynchronous ChargeWalletAccount call stores the completion delegate, and
        ' later calls reuse it.
        If (Me.ChargeWalletAccountOperationCompleted Is Nothing) Then
            Me.ChargeWalletAccountOperationCompleted = AddressOf Me.OnChargeWalletAccountOperationCompleted
        End If
        ' userState is handed back in the event arguments as the same object reference, so callers
        ' can use it to match the completion to their request.
        Me.InvokeAsync("ChargeWalletAccount", New Object() {ChargeWalletAccountRequest}, Me.ChargeWalletAccountOperationCompleted, userState)
    End Sub
    
    Private Sub OnChargeWalletAccountOperationCompleted(ByVal arg As Object)
        If (Not (Me.ChargeWalletAccountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The wallet event arguments get the raw results array; handlers should check Error
            ' and Cancelled before relying on the result.
            RaiseEvent ChargeWalletAccountCompleted(Me, New ChargeWalletAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ChargeWalletAccountOnFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ChargeWalletAccountOnFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal ChargeWalletAccountOnFileRequest As ChargeWalletAccountOnFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ChargeWalletAccountResponse
        ' The request is serialized under the service's XML namespace, as declared by the
        ' XmlElement attribute on the parameter.
        Dim results() As Object = Me.Invoke("ChargeWalletAccountOnFile", New Object() {ChargeWalletAccountOnFileRequest})
        ' Index 0 is the deserialized body element. It is cast to the same wallet response type as
        ' ChargeWalletAccount.
        Return CType(results(0),ChargeWalletAccountResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ChargeWalletAccountOnFileAsync(ByVal ChargeWalletAccountOnFileRequest As ChargeWalletAccountOnFileRequest)
        ' This is the stateless entry point; it relies on the two-argument overload for all of the
        ' work.
        Me.ChargeWalletAccountOnFileAsync(ChargeWalletAccountOnFileRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChargeWalletAccountOnFileAsync(ByVal ChargeWalletAccountOnFileRequest As ChargeWalletAccountOnFileRequest, ByVal userState As Object)
        ' Because the completion delegate is cached per operation, each operation's completions go
        ' only to its own handler and event.
        If (Me.ChargeWalletAccountOnFileOperationCompleted Is Nothing) Then
            Me.ChargeWalletAccountOnFileOperationCompleted = AddressOf Me.OnChargeWalletAccountOnFileOperationCompleted
        End If
        ' The string passed here chooses the remote operation, so it must stay in step with the
        ' method name above if either is renamed.
        Me.InvokeAsync("ChargeWalletAccountOnFile", New Object() {ChargeWalletAccountOnFileRequest}, Me.ChargeWalletAccountOnFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnChargeWalletAccountOnFileOperationCompleted(ByVal arg As Object)
        ' The event fires only when handlers exist; otherwise the completion is silently dropped.
        If (Not (Me.ChargeWalletAccountOnFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ChargeWalletAccountOnFileCompleted(Me, New ChargeWalletAccountOnFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateAutoOrder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateAutoOrder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateAutoOrderRequest As CreateAutoOrderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateAutoOrderResponse
        ' The blocking CreateAutoOrder call holds the calling thread for the full network round
        ' trip and returns only after the response is deserialized.
        Dim results() As Object = Me.Invoke("CreateAutoOrder", New Object() {CreateAutoOrderRequest})
        ' The first and only element of the results array is cast to CreateAutoOrderResponse.
        Return CType(results(0),CreateAutoOrderResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateAutoOrderAsync(ByVal CreateAutoOrderRequest As CreateAutoOrderRequest)
        ' Passing Nothing as userState here means the completed event's UserState is Nothing.
        Me.CreateAutoOrderAsync(CreateAutoOrderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateAutoOrderAsync(ByVal CreateAutoOrderRequest As CreateAutoOrderRequest, ByVal userState As Object)
        ' The completion delegate is filled in the first time it is needed and is kept for the
        ' lifetime of this proxy instance.
        If (Me.CreateAutoOrderOperationCompleted Is Nothing) Then
            Me.CreateAutoOrderOperationCompleted = AddressOf Me.OnCreateAutoOrderOperationCompleted
        End If
        ' The request array has exactly one element, which matches the single bare parameter of
        ' the CreateAutoOrder method.
        Me.InvokeAsync("CreateAutoOrder", New Object() {CreateAutoOrderRequest}, Me.CreateAutoOrderOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateAutoOrderOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateAutoOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The library's completion data is wrapped in CreateAutoOrderCompletedEventArgs so
            ' subscribers get the operation-specific argument type.
            RaiseEvent CreateAutoOrderCompleted(Me, New CreateAutoOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateCustomer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateCustomer(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateCustomerRequest As CreateCustomerRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateCustomerResponse
        ' Transport failures and SOAP faults from CreateCustomer surface here as exceptions thrown
        ' by Invoke.
        Dim results() As Object = Me.Invoke("CreateCustomer", New Object() {CreateCustomerRequest})
        ' The cast to CreateCustomerResponse relies on the return type declared on this method,
        ' which tells the serializer what to read back.
        Return CType(results(0),CreateCustomerResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerAsync(ByVal CreateCustomerRequest As CreateCustomerRequest)
        ' This overload takes no state and defers to the fuller overload.
        Me.CreateCustomerAsync(CreateCustomerRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateCustomerAsync(ByVal CreateCustomerRequest As CreateCustomerRequest, ByVal userState As Object)
        ' A new delegate is created only if none has been stored yet for CreateCustomer.
        If (Me.CreateCustomerOperationCompleted Is Nothing) Then
            Me.CreateCustomerOperationCompleted = AddressOf Me.OnCreateCustomerOperationCompleted
        End If
        ' The call starts in the background, and control returns to the caller before any response
        ' exists.
        Me.InvokeAsync("CreateCustomer", New Object() {CreateCustomerRequest}, Me.CreateCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateCustomerOperationCompleted(ByVal arg As Object)
        ' Raising CreateCustomerCompleted is skipped when no subscriber is present, which avoids
        ' allocating event arguments for nobody.
        If (Not (Me.CreateCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateCustomerCompleted(Me, New CreateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateOrder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateOrder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateOrderRequest As CreateOrderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateOrderResponse
        ' The ApiAuthenticationValue member is serialized into the SOAP header of the CreateOrder
        ' request as well.
        Dim results() As Object = Me.Invoke("CreateOrder", New Object() {CreateOrderRequest})
        ' Index 0 holds the return value. No out parameters follow it, so the array has length 1.
        Return CType(results(0),CreateOrderResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateOrderAsync(ByVal CreateOrderRequest As CreateOrderRequest)
        ' This calls the two-argument overload with a Nothing state, so both overloads take the
        ' same path.
        Me.CreateOrderAsync(CreateOrderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateOrderAsync(ByVal CreateOrderRequest As CreateOrderRequest, ByVal userState As Object)
        ' The CreateOrder delegate is cached so that repeated asynchronous orders do not allocate
        ' a callback each time.
        If (Me.CreateOrderOperationCompleted Is Nothing) Then
            Me.CreateOrderOperationCompleted = AddressOf Me.OnCreateOrderOperationCompleted
        End If
        ' The completion is routed through the cached delegate to OnCreateOrderOperationCompleted
        ' below.
        Me.InvokeAsync("CreateOrder", New Object() {CreateOrderRequest}, Me.CreateOrderOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateOrderOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the error and cancellation status exactly as the library recorded
            ' them, together with the caller's state.
            RaiseEvent CreateOrderCompleted(Me, New CreateOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreatePayment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreatePayment(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreatePaymentRequest As CreatePaymentRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreatePaymentResponse
        ' The SOAPAction given in the attribute above is sent as the HTTP header that selects the
        ' CreatePayment operation on the server.
        Dim results() As Object = Me.Invoke("CreatePayment", New Object() {CreatePaymentRequest})
        ' The single deserialized element is cast to CreatePaymentResponse.
        Return CType(results(0),CreatePaymentResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreatePaymentAsync(ByVal CreatePaymentRequest As CreatePaymentRequest)
        ' The state-less form forwards with Nothing, so callers that need to cancel or tell calls
        ' apart should use the other overload.
        Me.CreatePaymentAsync(CreatePaymentRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreatePaymentAsync(ByVal CreatePaymentRequest As CreatePaymentRequest, ByVal userState As Object)
        ' The delegate field is checked first, so OnCreatePaymentOperationCompleted is bound only
        ' once.
        If (Me.CreatePaymentOperationCompleted Is Nothing) Then
            Me.CreatePaymentOperationCompleted = AddressOf Me.OnCreatePaymentOperationCompleted
        End If
        ' The request is handed to the library in a fresh one-element array for each call.
        Me.InvokeAsync("CreatePayment", New Object() {CreatePaymentRequest}, Me.CreatePaymentOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreatePaymentOperationCompleted(ByVal arg As Object)
        ' No handler means no event, and in that case any error from the call goes unreported.
        If (Not (Me.CreatePaymentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreatePaymentCompleted(Me, New CreatePaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreatePaymentCheck", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreatePaymentCheck(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreatePaymentCheckRequest As CreatePaymentCheckRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreatePaymentCheckResponse
        ' The CreatePaymentCheck request is sent as a bare literal body element, in the same way
        ' as every operation in this class.
        Dim results() As Object = Me.Invoke("CreatePaymentCheck", New Object() {CreatePaymentCheckRequest})
        ' The returned element is cast to CreatePaymentCheckResponse.
        Return CType(results(0),CreatePaymentCheckResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreatePaymentCheckAsync(ByVal CreatePaymentCheckRequest As CreatePaymentCheckRequest)
        ' userState defaults to Nothing through this overload.
        Me.CreatePaymentCheckAsync(CreatePaymentCheckRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreatePaymentCheckAsync(ByVal CreatePaymentCheckRequest As CreatePaymentCheckRequest, ByVal userState As Object)
        ' The cached delegate for CreatePaymentCheck is created the first time an asynchronous
        ' call is made.
        If (Me.CreatePaymentCheckOperationCompleted Is Nothing) Then
            Me.CreatePaymentCheckOperationCompleted = AddressOf Me.OnCreatePaymentCheckOperationCompleted
        End If
        ' InvokeAsync carries userState through to the completion so the caller can tell which
        ' payment-check request finished.
        Me.InvokeAsync("CreatePaymentCheck", New Object() {CreatePaymentCheckRequest}, Me.CreatePaymentCheckOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreatePaymentCheckOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreatePaymentCheckCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event arguments are built from the raw results, error, cancel flag and
            ' state, in that order.
            RaiseEvent CreatePaymentCheckCompleted(Me, New CreatePaymentCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreatePaymentCreditCard", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreatePaymentCreditCard(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreatePaymentCreditCardRequest As CreatePaymentCreditCardRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreatePaymentCreditCardResponse
        ' The blocking form throws on failure instead of returning an error value, so callers wrap
        ' it in exception handling.
        Dim results() As Object = Me.Invoke("CreatePaymentCreditCard", New Object() {CreatePaymentCreditCardRequest})
        ' CreatePaymentCreditCardResponse is read from the first and only slot of the results
        ' array.
        Return CType(results(0),CreatePaymentCreditCardResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreatePaymentCreditCardAsync(ByVal CreatePaymentCreditCardRequest As CreatePaymentCreditCardRequest)
        ' This forwards to the overload that accepts userState, passing Nothing.
        Me.CreatePaymentCreditCardAsync(CreatePaymentCreditCardRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreatePaymentCreditCardAsync(ByVal CreatePaymentCreditCardRequest As CreatePaymentCreditCardRequest, ByVal userState As Object)
        ' The delegate is built once and then reused for every later CreatePaymentCreditCard call
        ' on this instance.
        If (Me.CreatePaymentCreditCardOperationCompleted Is Nothing) Then
            Me.CreatePaymentCreditCardOperationCompleted = AddressOf Me.OnCreatePaymentCreditCardOperationCompleted
        End If
        ' The library posts the completion back through the cached delegate when the response or
        ' an error arrives.
        Me.InvokeAsync("CreatePaymentCreditCard", New Object() {CreatePaymentCreditCardRequest}, Me.CreatePaymentCreditCardOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreatePaymentCreditCardOperationCompleted(ByVal arg As Object)
        ' CreatePaymentCreditCardCompletedEvent is tested, so the event is raised only when at
        ' least one handler is attached.
        If (Not (Me.CreatePaymentCreditCardCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreatePaymentCreditCardCompleted(Me, New CreatePaymentCreditCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ValidateCreditCardToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ValidateCreditCardToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal ValidateCreditCardTokenRequest As ValidateCreditCardTokenRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ValidateCreditCardTokenResponse
        ' ValidateCreditCardToken uses the same header, binding and namespace settings as the
        ' charge operations, so it is sent the same way.
        Dim results() As Object = Me.Invoke("ValidateCreditCardToken", New Object() {ValidateCreditCardTokenRequest})
        ' The first result element is cast to ValidateCreditCardTokenResponse.
        Return CType(results(0),ValidateCreditCardTokenResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ValidateCreditCardTokenAsync(ByVal ValidateCreditCardTokenRequest As ValidateCreditCardTokenRequest)
        ' This stateless overload hands Nothing to the two-argument form.
        Me.ValidateCreditCardTokenAsync(ValidateCreditCardTokenRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ValidateCreditCardTokenAsync(ByVal ValidateCreditCardTokenRequest As ValidateCreditCardTokenRequest, ByVal userState As Object)
        ' The completion delegate is assigned lazily, so an instance that never calls this
        ' operation asynchronously never allocates it.
        If (Me.ValidateCreditCardTokenOperationCompleted Is Nothing) Then
            Me.ValidateCreditCardTokenOperationCompleted = AddressOf Me.OnValidateCreditCardTokenOperationCompleted
        End If
        ' The call is started asynchronously under the name ValidateCreditCardToken, and its
        ' outcome comes back through the cached delegate.
        Me.InvokeAsync("ValidateCreditCardToken", New Object() {ValidateCreditCardTokenRequest}, Me.ValidateCreditCardTokenOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidateCreditCardTokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.ValidateCreditCardTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' ValidateCreditCardTokenCompletedEventArgs wraps the library's outcome so subscribers
            ' receive the typed validation result.
            RaiseEvent ValidateCreditCardTokenCompleted(Me, New ValidateCreditCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreatePaymentPointAccount", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreatePaymentPointAccount(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreatePaymentPointAccountRequest As CreatePaymentPointAccountRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreatePaymentPointAccountResponse
        ' Invoke sends the CreatePaymentPointAccount request synchronously and returns the
        ' deserialized results.
        Dim results() As Object = Me.Invoke("CreatePaymentPointAccount", New Object() {CreatePaymentPointAccountRequest})
        ' The only element of the results array is cast to CreatePaymentPointAccountResponse.
        Return CType(results(0),CreatePaymentPointAccountResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreatePaymentPointAccountAsync(ByVal CreatePaymentPointAccountRequest As CreatePaymentPointAccountRequest)
        ' This defers to the overload below with no state object.
        Me.CreatePaymentPointAccountAsync(CreatePaymentPointAccountRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreatePaymentPointAccountAsync(ByVal CreatePaymentPointAccountRequest As CreatePaymentPointAccountRequest, ByVal userState As Object)
        ' On the first asynchronous call, the CreatePaymentPointAccount delegate is created and
        ' stored for reuse.
        If (Me.CreatePaymentPointAccountOperationCompleted Is Nothing) Then
            Me.CreatePaymentPointAccountOperationCompleted = AddressOf Me.OnCreatePaymentPointAccountOperationCompleted
        End If
        ' The call returns at once, and the response is delivered later through
        ' CreatePaymentPointAccountCompleted.
        Me.InvokeAsync("CreatePaymentPointAccount", New Object() {CreatePaymentPointAccountRequest}, Me.CreatePaymentPointAccountOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreatePaymentPointAccountOperationCompleted(ByVal arg As Object)
        ' The event is skipped when its backing delegate field is Nothing, meaning no handler is
        ' attached.
        If (Not (Me.CreatePaymentPointAccountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The library's completion data is wrapped in the point-account event arguments and
            ' raised to all attached handlers.
            RaiseEvent CreatePaymentPointAccountCompleted(Me, New CreatePaymentPointAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
