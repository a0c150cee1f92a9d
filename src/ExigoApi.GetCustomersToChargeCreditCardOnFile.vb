' Client-side members of a SOAP proxy built on SoapHttpClientProtocol, where each remote operation
' gets a blocking method, two asynchronous starters and a private completion callback. A blocking
' call passes its one request object to Invoke. Invoke serializes the object as the bare body
' element, sends the ApiAuthenticationValue member as a SOAP header, waits for the reply and
' returns the deserialized response at index 0. An asynchronous starter creates a per-operation
' callback once, then hands it to InvokeAsync together with the caller's userState. When the reply
' arrives, the callback wraps results, error, cancel flag and state in an operation-specific event
' args object and raises the matching Completed event. The header member and the cached callback
' fields are shared by every call made through the same proxy instance.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ExigoApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the request and returns at once without waiting for the reply. The outcome arrives
    ''' only through the CreateResourceSetGroupCompleted event. The userState object comes back
    ''' unchanged in that event and can be passed to CancelAsync to abandon this particular call.
    ''' </summary>
    Public Overloads Sub CreateResourceSetGroupAsync(ByVal CreateResourceSetGroupRequest As CreateResourceSetGroupRequest, ByVal userState As Object)
        ' The callback field is created lazily and kept, so one delegate is allocated per proxy
        ' instance and every later call reuses it. Overlapping calls therefore share one callback
        ' and can be told apart only by their userState.
        If (Me.CreateResourceSetGroupOperationCompleted Is Nothing) Then
            Me.CreateResourceSetGroupOperationCompleted = AddressOf Me.OnCreateResourceSetGroupOperationCompleted
        End If
        ' The object array holds the request as its only element, matching the single parameter of
        ' the remote operation. The string names the operation that InvokeAsync looks up for its
        ' action and serialization settings.
        Me.InvokeAsync("CreateResourceSetGroup", New Object() {CreateResourceSetGroupRequest}, Me.CreateResourceSetGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync schedules this callback through the synchronization context captured when the
    ''' call started. In a Windows Forms or WPF app, the callback and the event it raises therefore
    ''' run on the thread that began the call.
    ''' </summary>
    Private Sub OnCreateResourceSetGroupOperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden backing delegate so that no event args are built when nobody is
        ' subscribed. In that case the reply, including any error it carries, is silently dropped.
        If (Not (Me.CreateResourceSetGroupCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs typed as Object, so the
            ' cast recovers the fields needed below. Option Strict requires the cast to be written
            ' out.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error holds any failure, such as a SOAP fault or a network exception, rather than
            ' throwing it on this thread. Results holds the deserialized reply array, which the
            ' event args type reads from.
            RaiseEvent CreateResourceSetGroupCompleted(Me, New CreateResourceSetGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The header attribute makes the ApiAuthenticationValue member travel as a SOAP header on
    ''' every request, so it must be set before the first call. Literal with Bare means the request
    ''' object itself becomes the body element, in the namespace named on the parameter, with no
    ''' wrapper element named after the method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomers", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomers(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetCustomersRequest As GetCustomersRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetCustomersResponse
        ' Blocks the calling thread until the reply is parsed or the proxy's Timeout elapses. A
        ' SOAP fault surfaces as a SoapException and a transport failure as a WebException.
        ' Nothing here catches either, so both reach the caller.
        Dim results() As Object = Me.Invoke("GetCustomers", New Object() {GetCustomersRequest})
        ' Invoke puts the return value at index 0, and any out parameters would follow it. This
        ' operation has none, so only the first element is read.
        Return CType(results(0),GetCustomersResponse)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. Handlers then receive Nothing as UserState, so if several such
    ''' calls overlap, a handler cannot tell which request a reply answers.
    ''' </summary>
    Public Overloads Sub GetCustomersAsync(ByVal GetCustomersRequest As GetCustomersRequest)
        Me.GetCustomersAsync(GetCustomersRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomersAsync(ByVal GetCustomersRequest As GetCustomersRequest, ByVal userState As Object)
        ' Uses the same create-once test as the other starters. AddressOf binds the private
        ' callback to this proxy instance, so the callback raises events on the object that
        ' started the call.
        If (Me.GetCustomersOperationCompleted Is Nothing) Then
            Me.GetCustomersOperationCompleted = AddressOf Me.OnGetCustomersOperationCompleted
        End If
        ' The string must equal the name of the GetCustomers method above, because Invoke and
        ' InvokeAsync use it to find that method's SOAP action and serializer. Renaming one
        ' without the other fails only at run time.
        Me.InvokeAsync("GetCustomers", New Object() {GetCustomersRequest}, Me.GetCustomersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per completed, failed or cancelled GetCustomers call. A handler attached after the
    ''' reply has arrived never sees that reply.
    ''' </summary>
    Private Sub OnGetCustomersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four fields from the library args are forwarded unchanged, so Cancelled and
            ' Error keep their meaning in the operation-specific args.
            RaiseEvent GetCustomersCompleted(Me, New GetCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Bare parameter style allows exactly one body parameter per method. That is why every call in
    ''' this class passes a one-element array, for example New Object() {GetOrdersRequest}, whose
    ''' element 0 maps to that sole parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetOrders", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetOrders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetOrdersRequest As GetOrdersRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetOrdersResponse
        Dim results() As Object = Me.Invoke("GetOrders", New Object() {GetOrdersRequest})
        ' Invoke returns Object(), and Option Strict forbids an implicit narrowing conversion,
        ' hence the explicit CType. If the deserialized object were of another type, CType would
        ' throw InvalidCastException.
        Return CType(results(0),GetOrdersResponse)
    End Function
    
    ''' <summary>
    ''' Convenience overload for callers that never need to correlate or cancel. It only forwards to
    ''' the two-argument form, which does all the work.
    ''' </summary>
    Public Overloads Sub GetOrdersAsync(ByVal GetOrdersRequest As GetOrdersRequest)
        Me.GetOrdersAsync(GetOrdersRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' To correlate replies or cancel one GetOrders call among several in flight, pass a distinct
    ''' object as userState for each call.
    ''' </summary>
    Public Overloads Sub GetOrdersAsync(ByVal GetOrdersRequest As GetOrdersRequest, ByVal userState As Object)
        If (Me.GetOrdersOperationCompleted Is Nothing) Then
            Me.GetOrdersOperationCompleted = AddressOf Me.OnGetOrdersOperationCompleted
        End If
        Me.InvokeAsync("GetOrders", New Object() {GetOrdersRequest}, Me.GetOrdersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOrdersOperationCompleted(ByVal arg As Object)
        ' With no subscriber to GetOrdersCompleted, starting GetOrdersAsync still sends the
        ' request and the server still processes it. Only the client-side notification is skipped.
        If (Not (Me.GetOrdersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOrdersCompleted(Me, New GetOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request and response types here are named for transactions in general rather than after
    ''' this method. Their element names on the wire still follow the Bare rules described for the
    ''' other operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ProcessTransaction", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ProcessTransaction(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal TransactionalRequest As TransactionalRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> TransactionalResponse
        ' Any exception from Invoke propagates unchanged, because nothing in this method catches
        ' it. A caller cannot tell from the exception alone whether the server acted on a request
        ' whose reply was lost.
        Dim results() As Object = Me.Invoke("ProcessTransaction", New Object() {TransactionalRequest})
        Return CType(results(0),TransactionalResponse)
    End Function
    
    Public Overloads Sub ProcessTransactionAsync(ByVal TransactionalRequest As TransactionalRequest)
        Me.ProcessTransactionAsync(TransactionalRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each call to this starter issues a separate request, so calling it twice sends two
    ''' transactions. The shared callback reports each one through its own
    ''' ProcessTransactionCompleted event.
    ''' </summary>
    Public Overloads Sub ProcessTransactionAsync(ByVal TransactionalRequest As TransactionalRequest, ByVal userState As Object)
        If (Me.ProcessTransactionOperationCompleted Is Nothing) Then
            Me.ProcessTransactionOperationCompleted = AddressOf Me.OnProcessTransactionOperationCompleted
        End If
        Me.InvokeAsync("ProcessTransaction", New Object() {TransactionalRequest}, Me.ProcessTransactionOperationCompleted, userState)
    End Sub
    
    Private Sub OnProcessTransactionOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProcessTransactionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args are built on the captured context's thread, so handlers may update UI
            ' directly when the call was started from a UI thread.
            RaiseEvent ProcessTransactionCompleted(Me, New ProcessTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAPAction HTTP header carries the URI given here. That header, together with the body
    ''' element, tells the service which operation to run.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/RefundPriorCreditCardCharge", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function RefundPriorCreditCardCharge(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal RefundPriorCreditCardChargeRequest As RefundPriorCreditCardChargeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> RefundPriorCreditCardChargeResponse
        ' A refund issued through this blocking call holds the thread for the full round trip. Use
        ' the Async form from UI code to keep the interface responsive.
        Dim results() As Object = Me.Invoke("RefundPriorCreditCardCharge", New Object() {RefundPriorCreditCardChargeRequest})
        Return CType(results(0),RefundPriorCreditCardChargeResponse)
    End Function
    
    Public Overloads Sub RefundPriorCreditCardChargeAsync(ByVal RefundPriorCreditCardChargeRequest As RefundPriorCreditCardChargeRequest)
        Me.RefundPriorCreditCardChargeAsync(RefundPriorCreditCardChargeRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The same pattern as the other starters applies here. The callback field is specific to this
    ''' operation, so refunds never raise another operation's Completed event.
    ''' </summary>
    Public Overloads Sub RefundPriorCreditCardChargeAsync(ByVal RefundPriorCreditCardChargeRequest As RefundPriorCreditCardChargeRequest, ByVal userState As Object)
        If (Me.RefundPriorCreditCardChargeOperationCompleted Is Nothing) Then
            Me.RefundPriorCreditCardChargeOperationCompleted = AddressOf Me.OnRefundPriorCreditCardChargeOperationCompleted
        End If
        Me.InvokeAsync("RefundPriorCreditCardCharge", New Object() {RefundPriorCreditCardChargeRequest}, Me.RefundPriorCreditCardChargeOperationCompleted, userState)
    End Sub
    
    Private Sub OnRefundPriorCreditCardChargeOperationCompleted(ByVal arg As Object)
        If (Not (Me.RefundPriorCreditCardChargeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A refund that failed on the server arrives here with Error set instead of being
            ' thrown. Subscribers must inspect the args to learn whether the refund went through.
            RaiseEvent RefundPriorCreditCardChargeCompleted(Me, New RefundPriorCreditCardChargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/RefundPriorWalletCharge", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function RefundPriorWalletCharge(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal RefundPriorWalletChargeRequest As RefundPriorWalletChargeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> RefundPriorWalletChargeResponse
        ' The wallet refund returns its own response type. The cast is therefore specific to this
        ' operation and cannot be shared with the credit card refund above.
        Dim results() As Object = Me.Invoke("RefundPriorWalletCharge", New Object() {RefundPriorWalletChargeRequest})
        Return CType(results(0),RefundPriorWalletChargeResponse)
    End Function
    
    Public Overloads Sub RefundPriorWalletChargeAsync(ByVal RefundPriorWalletChargeRequest As RefundPriorWalletChargeRequest)
        Me.RefundPriorWalletChargeAsync(RefundPriorWalletChargeRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is stored with the pending call and handed back untouched, so it can carry caller
    ''' data such as the order being refunded.
    ''' </summary>
    Public Overloads Sub RefundPriorWalletChargeAsync(ByVal RefundPriorWalletChargeRequest As RefundPriorWalletChargeRequest, ByVal userState As Object)
        If (Me.RefundPriorWalletChargeOperationCompleted Is Nothing) Then
            Me.RefundPriorWalletChargeOperationCompleted = AddressOf Me.OnRefundPriorWalletChargeOperationCompleted
        End If
        Me.InvokeAsync("RefundPriorWalletCharge", New Object() {RefundPriorWalletChargeRequest}, Me.RefundPriorWalletChargeOperationCompleted, userState)
    End Sub
    
    Private Sub OnRefundPriorWalletChargeOperationCompleted(ByVal arg As Object)
        If (Not (Me.RefundPriorWalletChargeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RefundPriorWalletChargeCompleted(Me, New RefundPriorWalletChargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With Bare style and no ElementName, the parameter name is used as the XML element name of
    ''' the body. Renaming a parameter here therefore changes the XML sent to the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetCustomerSite", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetCustomerSite(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetCusotmerSiteRequest As SetCustomerSiteRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetCustomerSiteResponse
        ' The local parameter is passed through as the single array element and serialized under
        ' the element name its declaration sets.
        Dim results() As Object = Me.Invoke("SetCustomerSite", New Object() {SetCusotmerSiteRequest})
        Return CType(results(0),SetCustomerSiteResponse)
    End Function
    
    Public Overloads Sub SetCustomerSiteAsync(ByVal SetCusotmerSiteRequest As SetCustomerSiteRequest)
        Me.SetCustomerSiteAsync(SetCusotmerSiteRequest, Nothing)
    End Sub
    
    Public Overloads Sub SetCustomerSiteAsync(ByVal SetCusotmerSiteRequest As SetCustomerSiteRequest, ByVal userState As Object)
        If (Me.SetCustomerSiteOperationCompleted Is Nothing) Then
            Me.SetCustomerSiteOperationCompleted = AddressOf Me.OnSetCustomerSiteOperationCompleted
        End If
        ' The operation name string is independent of the parameter's name. Only the name string
        ' selects the operation, while the parameter name affects the XML element.
        Me.InvokeAsync("SetCustomerSite", New Object() {SetCusotmerSiteRequest}, Me.SetCustomerSiteOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCustomerSiteOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCustomerSiteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetCustomerSiteCompleted(Me, New SetCustomerSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateCustomer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateCustomer(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateCustomerRequest As UpdateCustomerRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateCustomerResponse
        ' The updated customer data travels as the request object. The response is returned only
        ' after the server has replied, so a successful return means a reply was received and
        ' parsed.
        Dim results() As Object = Me.Invoke("UpdateCustomer", New Object() {UpdateCustomerRequest})
        Return CType(results(0),UpdateCustomerResponse)
    End Function
    
    Public Overloads Sub UpdateCustomerAsync(ByVal UpdateCustomerRequest As UpdateCustomerRequest)
        Me.UpdateCustomerAsync(UpdateCustomerRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Calling this starter from a thread with no synchronization context makes the callback run on
    ''' a thread-pool thread instead.
    ''' </summary>
    Public Overloads Sub UpdateCustomerAsync(ByVal UpdateCustomerRequest As UpdateCustomerRequest, ByVal userState As Object)
        If (Me.UpdateCustomerOperationCompleted Is Nothing) Then
            Me.UpdateCustomerOperationCompleted = AddressOf Me.OnUpdateCustomerOperationCompleted
        End If
        Me.InvokeAsync("UpdateCustomer", New Object() {UpdateCustomerRequest}, Me.UpdateCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCustomerOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateCustomerCompleted(Me, New UpdateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This method and the next one both return AuthorizeOnlyCreditCardResponse. Callers can
    ''' therefore handle the reply from either authorization request with the same code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/AuthorizeOnlyCreditCardToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AuthorizeOnlyCreditCardToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal AuthorizeOnlyCreditCardTokenRequest As AuthorizeOnlyCreditCardTokenRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> AuthorizeOnlyCreditCardResponse
        ' The element at index 0 is cast to the shared response type, so both authorization calls
        ' yield results of the same shape.
        Dim results() As Object = Me.Invoke("AuthorizeOnlyCreditCardToken", New Object() {AuthorizeOnlyCreditCardTokenRequest})
        Return CType(results(0),AuthorizeOnlyCreditCardResponse)
    End Function
    
    Public Overloads Sub AuthorizeOnlyCreditCardTokenAsync(ByVal AuthorizeOnlyCreditCardTokenRequest As AuthorizeOnlyCreditCardTokenRequest)
        Me.AuthorizeOnlyCreditCardTokenAsync(AuthorizeOnlyCreditCardTokenRequest, Nothing)
    End Sub
    
    Public Overloads Sub AuthorizeOnlyCreditCardTokenAsync(ByVal AuthorizeOnlyCreditCardTokenRequest As AuthorizeOnlyCreditCardTokenRequest, ByVal userState As Object)
        If (Me.AuthorizeOnlyCreditCardTokenOperationCompleted Is Nothing) Then
            Me.AuthorizeOnlyCreditCardTokenOperationCompleted = AddressOf Me.OnAuthorizeOnlyCreditCardTokenOperationCompleted
        End If
        Me.InvokeAsync("AuthorizeOnlyCreditCardToken", New Object() {AuthorizeOnlyCreditCardTokenRequest}, Me.AuthorizeOnlyCreditCardTokenOperationCompleted, userState)
    End Sub
    
    Private Sub OnAuthorizeOnlyCreditCardTokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.AuthorizeOnlyCreditCardTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args type is specific to this operation even though the response type is shared.
            ' Handlers for the two authorization events are not interchangeable.
            RaiseEvent AuthorizeOnlyCreditCardTokenCompleted(Me, New AuthorizeOnlyCreditCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/AuthorizeOnlyCreditCardTokenOnFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AuthorizeOnlyCreditCardTokenOnFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal authorizeOnlyCreditCardTokenOnFileRequest As AuthorizeOnlyCreditCardTokenOnFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> AuthorizeOnlyCreditCardResponse
        ' The request type differs from the one above, but the reply is cast to the same
        ' AuthorizeOnlyCreditCardResponse.
        Dim results() As Object = Me.Invoke("AuthorizeOnlyCreditCardTokenOnFile", New Object() {authorizeOnlyCreditCardTokenOnFileRequest})
        Return CType(results(0),AuthorizeOnlyCreditCardResponse)
    End Function
    
    Public Overloads Sub AuthorizeOnlyCreditCardTokenOnFileAsync(ByVal authorizeOnlyCreditCardTokenOnFileRequest As AuthorizeOnlyCreditCardTokenOnFileRequest)
        Me.AuthorizeOnlyCreditCardTokenOnFileAsync(authorizeOnlyCreditCardTokenOnFileRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The parameter name here begins with a lowercase letter. Because of the Bare naming rule,
    ''' that spelling is what appears as the request element name.
    ''' </summary>
    Public Overloads Sub AuthorizeOnlyCreditCardTokenOnFileAsync(ByVal authorizeOnlyCreditCardTokenOnFileRequest As AuthorizeOnlyCreditCardTokenOnFileRequest, ByVal userState As Object)
        If (Me.AuthorizeOnlyCreditCardTokenOnFileOperationCompleted Is Nothing) Then
            Me.AuthorizeOnlyCreditCardTokenOnFileOperationCompleted = AddressOf Me.OnAuthorizeOnlyCreditCardTokenOnFileOperationCompleted
        End If
        Me.InvokeAsync("AuthorizeOnlyCreditCardTokenOnFile", New Object() {authorizeOnlyCreditCardTokenOnFileRequest}, Me.AuthorizeOnlyCreditCardTokenOnFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnAuthorizeOnlyCreditCardTokenOnFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.AuthorizeOnlyCreditCardTokenOnFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AuthorizeOnlyCreditCardTokenOnFileCompleted(Me, New AuthorizeOnlyCreditCardTokenOnFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CalculateOrder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CalculateOrder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CalculateOrderRequest As CalculateOrderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CalculateOrderResponse
        ' The calculation result comes back in a CalculateOrderResponse. This call does not change
        ' any state held by the proxy.
        Dim results() As Object = Me.Invoke("CalculateOrder", New Object() {CalculateOrderRequest})
        Return CType(results(0),CalculateOrderResponse)
    End Function
    
    Public Overloads Sub CalculateOrderAsync(ByVal CalculateOrderRequest As CalculateOrderRequest)
        Me.CalculateOrderAsync(CalculateOrderRequest, Nothing)
    End Sub
    
    Public Overloads Sub CalculateOrderAsync(ByVal CalculateOrderRequest As CalculateOrderRequest, ByVal userState As Object)
        If (Me.CalculateOrderOperationCompleted Is Nothing) Then
            Me.CalculateOrderOperationCompleted = AddressOf Me.OnCalculateOrderOperationCompleted
        End If
        Me.InvokeAsync("CalculateOrder", New Object() {CalculateOrderRequest}, Me.CalculateOrderOperationCompleted, userState)
    End Sub
    
    Private Sub OnCalculateOrderOperationCompleted(ByVal arg As Object)
        If (Not (Me.CalculateOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CalculateOrderCompleted(Me, New CalculateOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a CalculateOrderRequest under the Ping action and expects a CalculateOrderResponse
    ''' back, sharing both types with CalculateOrder while targeting a different operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/Ping", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function Ping(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal input As CalculateOrderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CalculateOrderResponse
        Dim results() As Object = Me.Invoke("Ping", New Object() {input})
        ' The reply is cast to CalculateOrderResponse, the same type CalculateOrder returns. Code
        ' that reads one result can read the other.
        Return CType(results(0),CalculateOrderResponse)
    End Function
    
    Public Overloads Sub PingAsync(ByVal input As CalculateOrderRequest)
        Me.PingAsync(input, Nothing)
    End Sub
    
    Public Overloads Sub PingAsync(ByVal input As CalculateOrderRequest, ByVal userState As Object)
        If (Me.PingOperationCompleted Is Nothing) Then
            Me.PingOperationCompleted = AddressOf Me.OnPingOperationCompleted
        End If
        ' The request named input is forwarded as the single array element. The name string
        ' selects the Ping operation rather than CalculateOrder.
        Me.InvokeAsync("Ping", New Object() {input}, Me.PingOperationCompleted, userState)
    End Sub
    
    Private Sub OnPingOperationCompleted(ByVal arg As Object)
        If (Not (Me.PingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PingCompleted(Me, New PingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ChangeAutoOrderStatus", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ChangeAutoOrderStatus(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal ChangeAutoOrderStatusRequest As ChangeAutoOrderStatusRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ChangeAutoOrderStatusResponse
        ' The status change takes effect on the server. A thrown exception leaves the outcome
        ' unknown to the caller, just as with the other blocking calls.
        Dim results() As Object = Me.Invoke("ChangeAutoOrderStatus", New Object() {ChangeAutoOrderStatusRequest})
        Return CType(results(0),ChangeAutoOrderStatusResponse)
    End Function
    
    Public Overloads Sub ChangeAutoOrderStatusAsync(ByVal ChangeAutoOrderStatusRequest As ChangeAutoOrderStatusRequest)
        Me.ChangeAutoOrderStatusAsync(ChangeAutoOrderStatusRequest, Nothing)
    End Sub
    
    Public Overloads Sub ChangeAutoOrderStatusAsync(ByVal ChangeAutoOrderStatusRequest As ChangeAutoOrderStatusRequest, ByVal userState As Object)
        If (Me.ChangeAutoOrderStatusOperationCompleted Is Nothing) Then
            Me.ChangeAutoOrderStatusOperationCompleted = AddressOf Me.OnChangeAutoOrderStatusOperationCompleted
        End If
        ' The change is sent once per call. The ChangeAutoOrderStatusCompleted event reports each
        ' call separately, and the userState passed in identifies which call it was.
        Me.InvokeAsync("ChangeAutoOrderStatus", New Object() {ChangeAutoOrderStatusRequest}, Me.ChangeAutoOrderStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnChangeAutoOrderStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.ChangeAutoOrderStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ChangeAutoOrderStatusCompleted(Me, New ChangeAutoOrderStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ChargeCreditCard", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ChargeCreditCard(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal ChargeCreditCardRequest As ChargeCreditCardRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ChargeCreditCardResponse
        ' The charge is performed by the remote service. This method only serializes the request,
        ' waits and casts the reply at index 0 to ChargeCreditCardResponse.
        Dim results() As Object = Me.Invoke("ChargeCreditCard", New Object() {ChargeCreditCardRequest})
        Return CType(results(0),ChargeCreditCardResponse)
    End Function
    
    Public Overloads Sub ChargeCreditCardAsync(ByVal ChargeCreditCardRequest As ChargeCreditCardRequest)
        Me.ChargeCreditCardAsync(ChargeCreditCardRequest, Nothing)
    End Sub
    
    Public Overloads Sub ChargeCreditCardAsync(ByVal ChargeCreditCardRequest As ChargeCreditCardRequest, ByVal userState As Object)
        If (Me.ChargeCreditCardOperationCompleted Is Nothing) Then
            Me.ChargeCreditCardOperationCompleted = AddressOf Me.OnChargeCreditCardOperationCompleted
        End If
        Me.InvokeAsync("ChargeCreditCard", New Object() {ChargeCreditCardRequest}, Me.ChargeCreditCardOperationCompleted, userState)
    End Sub
    
    Private Sub OnChargeCreditCardOperationCompleted(ByVal arg As Object)
        If (Not (Me.ChargeCreditCardCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with every Completed event here, a failed charge reaches subscribers through the
            ' Error field of the args, not as an exception.
            RaiseEvent ChargeCreditCardCompleted(Me, New ChargeCreditCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns ChargeCreditCardResponse, the same type as ChargeCreditCard. Callers can process a
    ''' charge of a new card and a charge of a card on file with the same code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ChargeCreditCardOnFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ChargeCreditCardOnFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal ChargeCreditCardOnFileRequest As ChargeCreditCardOnFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ChargeCreditCardResponse
        ' The on-file request is sent under its own action name, while the reply is deserialized
        ' into the response type shared with ChargeCreditCard.
        Dim results() As Object = Me.Invoke("ChargeCreditCardOnFile", New Object() {ChargeCreditCardOnFileRequest})
        Return CType(results(0),ChargeCreditCardResponse)
    End Function
    
    Public Overloads Sub ChargeCreditCardOnFileAsync(ByVal ChargeCreditCardOnFileRequest As ChargeCreditCardOnFileRequest)
        ' Forwards with Nothing as userState to the two-argument ChargeCreditCardOnFileAsync
        ' overload, which starts the call.
        Me.ChargeCreditCardOnFileAsync(ChargeCreditCardOnFileRequest, Nothing)
    End Sub
    
End Class
