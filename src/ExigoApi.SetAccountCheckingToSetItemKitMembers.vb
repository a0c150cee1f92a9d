' Wraps remote SOAP operations as methods on one client proxy. Each call is document/literal, with
' the request object sent bare as the body element and an authentication header taken from the
' ApiAuthenticationValue member. Every operation follows one pattern. A synchronous function
' passes the request to the inherited Invoke and casts the first result. An Async overload without
' state forwards to the one with state, which builds a completion callback on first use and starts
' InvokeAsync. A private handler then turns the finished call into the operation's typed Completed
' event. The callback fields and event backing fields are per-instance state shared by each async
' starter and its handler. The header member is read when a message is built, so it must be set
' before any call starts.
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
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetAccountChecking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetAccountChecking(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetAccountCheckingRequest As SetAccountCheckingRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetAccountResponse
        ' Invoke serializes the request using the SoapDocumentMethod and XmlElement attributes
        ' above, posts it, and blocks until the reply arrives or the inherited Timeout elapses. A
        ' SOAP fault returned by the server surfaces as a SoapException, not as a return value.
        ' With the Bare style and an XmlElement attribute that sets only a namespace, the
        ' parameter's own name becomes the request element's name, so renaming the parameter
        ' changes the message that is sent.
        Dim results() As Object = Me.Invoke("SetAccountChecking", New Object() {SetAccountCheckingRequest})
        ' Index 0 of the array holds the deserialized return value. CType checks the type at run
        ' time even under Option Strict Off, because the conversion is written explicitly.
        Return CType(results(0),SetAccountResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetAccountCheckingAsync(ByVal SetAccountCheckingRequest As SetAccountCheckingRequest)
        ' Passing Nothing as the state means handlers cannot use UserState to tell this call apart
        ' from other stateless calls of the same operation.
        Me.SetAccountCheckingAsync(SetAccountCheckingRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAccountCheckingAsync(ByVal SetAccountCheckingRequest As SetAccountCheckingRequest, ByVal userState As Object)
        ' The callback delegate is created only on first use and cached in the instance field, so
        ' later async calls of this operation reuse the same SendOrPostCallback.
        If (Me.SetAccountCheckingOperationCompleted Is Nothing) Then
            Me.SetAccountCheckingOperationCompleted = AddressOf Me.OnSetAccountCheckingOperationCompleted
        End If
        ' InvokeAsync returns at once. When the exchange ends, whether it succeeded, faulted or
        ' was cancelled, the base class posts the callback with an InvokeCompletedEventArgs. The
        ' callback goes through the synchronization context that was current when the call
        ' started.
        Me.InvokeAsync("SetAccountChecking", New Object() {SetAccountCheckingRequest}, Me.SetAccountCheckingOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished SetAccountChecking async call. It is the only route from
    ''' InvokeAsync back to subscribers of SetAccountCheckingCompleted.
    ''' </summary>
    Private Sub OnSetAccountCheckingOperationCompleted(ByVal arg As Object)
        ' SetAccountCheckingCompletedEvent is the hidden backing field that VB generates for the
        ' event. If no handler is attached, the outcome, including any error, is dropped without
        ' building event args.
        If (Not (Me.SetAccountCheckingCompletedEvent) Is Nothing) Then
            ' The cast holds because the base class hands its completion callback an
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. A failed call
            ' is reported through Error in the args rather than thrown on the callback thread.
            RaiseEvent SetAccountCheckingCompleted(Me, New SetAccountCheckingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetAccountCreditCard", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetAccountCreditCard(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetAccountCreditCardRequest As SetAccountCreditCardRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetAccountResponse
        ' Invoke reads the ApiAuthenticationValue member at this moment to build the SOAP header,
        ' so changing it after this line does not affect this call.
        Dim results() As Object = Me.Invoke("SetAccountCreditCard", New Object() {SetAccountCreditCardRequest})
        ' This operation returns the same SetAccountResponse type as SetAccountChecking, so one
        ' response-handling path can serve both.
        Return CType(results(0),SetAccountResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetAccountCreditCardAsync(ByVal SetAccountCreditCardRequest As SetAccountCreditCardRequest)
        ' Convenience overload; all async logic lives in the two-argument version.
        Me.SetAccountCreditCardAsync(SetAccountCreditCardRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAccountCreditCardAsync(ByVal SetAccountCreditCardRequest As SetAccountCreditCardRequest, ByVal userState As Object)
        ' The Nothing check only stops the delegate from being rebuilt on each call. It does not
        ' stop two SetAccountCreditCard calls from running at once.
        If (Me.SetAccountCreditCardOperationCompleted Is Nothing) Then
            Me.SetAccountCreditCardOperationCompleted = AddressOf Me.OnSetAccountCreditCardOperationCompleted
        End If
        ' The operation name string must match this class's method name, because the base class
        ' looks up the attributed method's SOAP metadata by that name.
        Me.InvokeAsync("SetAccountCreditCard", New Object() {SetAccountCreditCardRequest}, Me.SetAccountCreditCardOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetAccountCreditCardOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the request was still sent and processed; only the notification is
        ' skipped.
        If (Not (Me.SetAccountCreditCardCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The userState given to the two-argument overload comes back here unchanged as
            ' UserState, which lets a handler match the result to its request.
            RaiseEvent SetAccountCreditCardCompleted(Me, New SetAccountCreditCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetAccountCreditCardToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetAccountCreditCardToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetAccountCreditCardTokenRequest As SetAccountCreditCardTokenRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetAccountResponse
        ' A fault, timeout or network failure propagates out of this function as an exception,
        ' since nothing here catches it.
        Dim results() As Object = Me.Invoke("SetAccountCreditCardToken", New Object() {SetAccountCreditCardTokenRequest})
        Return CType(results(0),SetAccountResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetAccountCreditCardTokenAsync(ByVal SetAccountCreditCardTokenRequest As SetAccountCreditCardTokenRequest)
        Me.SetAccountCreditCardTokenAsync(SetAccountCreditCardTokenRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAccountCreditCardTokenAsync(ByVal SetAccountCreditCardTokenRequest As SetAccountCreditCardTokenRequest, ByVal userState As Object)
        ' Keeping the delegate in a field, rather than creating one per call, leaves exactly one
        ' delegate per operation for each proxy instance.
        If (Me.SetAccountCreditCardTokenOperationCompleted Is Nothing) Then
            Me.SetAccountCreditCardTokenOperationCompleted = AddressOf Me.OnSetAccountCreditCardTokenOperationCompleted
        End If
        ' The userState passed here is also the key that the inherited CancelAsync uses to cancel
        ' this pending call.
        Me.InvokeAsync("SetAccountCreditCardToken", New Object() {SetAccountCreditCardTokenRequest}, Me.SetAccountCreditCardTokenOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetAccountCreditCardTokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetAccountCreditCardTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A call cancelled through CancelAsync still arrives here, and handlers see it through
            ' Cancelled.
            RaiseEvent SetAccountCreditCardTokenCompleted(Me, New SetAccountCreditCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetAccountDirectDeposit", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetAccountDirectDeposit(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetAccountDirectDepositRequest As SetAccountDirectDepositRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetAccountResponse
        ' Invoke runs on the caller's thread, so a call made from a UI thread blocks that thread
        ' for the whole round trip; the Async overloads below avoid that.
        Dim results() As Object = Me.Invoke("SetAccountDirectDeposit", New Object() {SetAccountDirectDepositRequest})
        Return CType(results(0),SetAccountResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetAccountDirectDepositAsync(ByVal SetAccountDirectDepositRequest As SetAccountDirectDepositRequest)
        Me.SetAccountDirectDepositAsync(SetAccountDirectDepositRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAccountDirectDepositAsync(ByVal SetAccountDirectDepositRequest As SetAccountDirectDepositRequest, ByVal userState As Object)
        If (Me.SetAccountDirectDepositOperationCompleted Is Nothing) Then
            ' The field stays set for the proxy's lifetime once assigned, since nothing in this
            ' class clears it.
            Me.SetAccountDirectDepositOperationCompleted = AddressOf Me.OnSetAccountDirectDepositOperationCompleted
        End If
        ' Each InvokeAsync call sends its own independent request. Completions arrive in the order
        ' the server finishes, not the order the calls started, so UserState is the only way to
        ' match them.
        Me.InvokeAsync("SetAccountDirectDeposit", New Object() {SetAccountDirectDepositRequest}, Me.SetAccountDirectDepositOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetAccountDirectDepositOperationCompleted(ByVal arg As Object)
        ' Handlers attached after the call started but before it finished still receive it,
        ' because the backing field is read only at completion time.
        If (Not (Me.SetAccountDirectDepositCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetAccountDirectDepositCompleted(Me, New SetAccountDirectDepositCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetAccountWallet", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetAccountWallet(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetAccountWalletRequest As SetAccountWalletRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetAccountResponse
        ' The SOAPAction header sent is the URI in the SoapDocumentMethod attribute. The name
        ' string here only selects which attributed method's metadata to use.
        Dim results() As Object = Me.Invoke("SetAccountWallet", New Object() {SetAccountWalletRequest})
        Return CType(results(0),SetAccountResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetAccountWalletAsync(ByVal SetAccountWalletRequest As SetAccountWalletRequest)
        Me.SetAccountWalletAsync(SetAccountWalletRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAccountWalletAsync(ByVal SetAccountWalletRequest As SetAccountWalletRequest, ByVal userState As Object)
        If (Me.SetAccountWalletOperationCompleted Is Nothing) Then
            ' AddressOf binds the delegate to Me, so the event is raised on the same proxy
            ' instance that started the call.
            Me.SetAccountWalletOperationCompleted = AddressOf Me.OnSetAccountWalletOperationCompleted
        End If
        Me.InvokeAsync("SetAccountWallet", New Object() {SetAccountWalletRequest}, Me.SetAccountWalletOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetAccountWalletOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetAccountWalletCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new args object is built for each completion, so handlers of different calls never
            ' share one.
            RaiseEvent SetAccountWalletCompleted(Me, New SetAccountWalletCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetBinaryPreference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetBinaryPreference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetBinaryPreferenceRequest As SetBinaryPreferenceRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetBinaryPreferenceResponse
        ' The authentication header has the default SoapHeader direction, so it is sent with the
        ' request and not filled from the reply.
        Dim results() As Object = Me.Invoke("SetBinaryPreference", New Object() {SetBinaryPreferenceRequest})
        ' Unlike the SetAccount operations above, the reply is cast to
        ' SetBinaryPreferenceResponse; a mismatch raises InvalidCastException here.
        Return CType(results(0),SetBinaryPreferenceResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetBinaryPreferenceAsync(ByVal SetBinaryPreferenceRequest As SetBinaryPreferenceRequest)
        Me.SetBinaryPreferenceAsync(SetBinaryPreferenceRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetBinaryPreferenceAsync(ByVal SetBinaryPreferenceRequest As SetBinaryPreferenceRequest, ByVal userState As Object)
        If (Me.SetBinaryPreferenceOperationCompleted Is Nothing) Then
            Me.SetBinaryPreferenceOperationCompleted = AddressOf Me.OnSetBinaryPreferenceOperationCompleted
        End If
        ' With the Literal use, the request is serialized by XmlSerializer according to its type's
        ' XML attributes, with no SOAP encoding.
        Me.InvokeAsync("SetBinaryPreference", New Object() {SetBinaryPreferenceRequest}, Me.SetBinaryPreferenceOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetBinaryPreferenceOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetBinaryPreferenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args class receives the whole Results array, and its constructor is what
            ' exposes the SetBinaryPreferenceResponse to handlers.
            RaiseEvent SetBinaryPreferenceCompleted(Me, New SetBinaryPreferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetCustomerLeadSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetCustomerLeadSocialNetworks(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetCustomerLeadSocialNetworksRequest As SetCustomerLeadSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetCustomerLeadSocialNetworksResponse
        ' The whole SetCustomerLeadSocialNetworksRequest object becomes the body element, so every
        ' value the operation uses must be set on it before this line.
        Dim results() As Object = Me.Invoke("SetCustomerLeadSocialNetworks", New Object() {SetCustomerLeadSocialNetworksRequest})
        Return CType(results(0),SetCustomerLeadSocialNetworksResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetCustomerLeadSocialNetworksAsync(ByVal SetCustomerLeadSocialNetworksRequest As SetCustomerLeadSocialNetworksRequest)
        Me.SetCustomerLeadSocialNetworksAsync(SetCustomerLeadSocialNetworksRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetCustomerLeadSocialNetworksAsync(ByVal SetCustomerLeadSocialNetworksRequest As SetCustomerLeadSocialNetworksRequest, ByVal userState As Object)
        If (Me.SetCustomerLeadSocialNetworksOperationCompleted Is Nothing) Then
            Me.SetCustomerLeadSocialNetworksOperationCompleted = AddressOf Me.OnSetCustomerLeadSocialNetworksOperationCompleted
        End If
        ' Calls of different operations on one proxy each use their own callback field and event,
        ' so their completions never cross.
        Me.InvokeAsync("SetCustomerLeadSocialNetworks", New Object() {SetCustomerLeadSocialNetworksRequest}, Me.SetCustomerLeadSocialNetworksOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCustomerLeadSocialNetworksOperationCompleted(ByVal arg As Object)
        ' The test avoids building args that no one would read; RaiseEvent with no handlers would
        ' otherwise do nothing.
        If (Not (Me.SetCustomerLeadSocialNetworksCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetCustomerLeadSocialNetworksCompleted(Me, New SetCustomerLeadSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetCustomerSiteImage", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetCustomerSiteImage(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetCusotmerSiteImageRequest As SetCustomerSiteImageRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetCustomerSiteImageResponse
        ' The parameter name SetCusotmerSiteImageRequest, as spelled, is the body element name
        ' under the Bare style, so changing its spelling changes the element the service receives.
        Dim results() As Object = Me.Invoke("SetCustomerSiteImage", New Object() {SetCusotmerSiteImageRequest})
        ' The reply is cast to SetCustomerSiteImageResponse; a reply without a return element
        ' leaves this function returning whatever Invoke placed at index 0.
        Return CType(results(0),SetCustomerSiteImageResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetCustomerSiteImageAsync(ByVal SetCusotmerSiteImageRequest As SetCustomerSiteImageRequest)
        Me.SetCustomerSiteImageAsync(SetCusotmerSiteImageRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetCustomerSiteImageAsync(ByVal SetCusotmerSiteImageRequest As SetCustomerSiteImageRequest, ByVal userState As Object)
        If (Me.SetCustomerSiteImageOperationCompleted Is Nothing) Then
            Me.SetCustomerSiteImageOperationCompleted = AddressOf Me.OnSetCustomerSiteImageOperationCompleted
        End If
        ' The same spelled parameter is forwarded here, so the async request carries the same
        ' element name as the synchronous one.
        Me.InvokeAsync("SetCustomerSiteImage", New Object() {SetCusotmerSiteImageRequest}, Me.SetCustomerSiteImageOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCustomerSiteImageOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCustomerSiteImageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any SoapException or transport exception from the call; it is not
            ' rethrown here.
            RaiseEvent SetCustomerSiteImageCompleted(Me, New SetCustomerSiteImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetCustomerSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetCustomerSocialNetworks(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetCustomerSocialNetworksRequest As SetCustomerSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetCustomerSocialNetworksResponse
        ' A request object that is Nothing is still passed to Invoke; this function adds no check
        ' of its own.
        Dim results() As Object = Me.Invoke("SetCustomerSocialNetworks", New Object() {SetCustomerSocialNetworksRequest})
        Return CType(results(0),SetCustomerSocialNetworksResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetCustomerSocialNetworksAsync(ByVal SetCustomerSocialNetworksRequest As SetCustomerSocialNetworksRequest)
        Me.SetCustomerSocialNetworksAsync(SetCustomerSocialNetworksRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetCustomerSocialNetworksAsync(ByVal SetCustomerSocialNetworksRequest As SetCustomerSocialNetworksRequest, ByVal userState As Object)
        If (Me.SetCustomerSocialNetworksOperationCompleted Is Nothing) Then
            Me.SetCustomerSocialNetworksOperationCompleted = AddressOf Me.OnSetCustomerSocialNetworksOperationCompleted
        End If
        ' The argument array has exactly one entry because the Bare operation has exactly one body
        ' parameter.
        Me.InvokeAsync("SetCustomerSocialNetworks", New Object() {SetCustomerSocialNetworksRequest}, Me.SetCustomerSocialNetworksOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCustomerSocialNetworksOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCustomerSocialNetworksCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers run on the posting context's thread, so a long handler delays other work
            ' queued on that context.
            RaiseEvent SetCustomerSocialNetworksCompleted(Me, New SetCustomerSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetGuestSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetGuestSocialNetworks(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetGuestSocialNetworksRequest As SetGuestSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetGuestSocialNetworksResponse
        ' The return type's XmlElement attribute sets the namespace in which the response element
        ' is read.
        Dim results() As Object = Me.Invoke("SetGuestSocialNetworks", New Object() {SetGuestSocialNetworksRequest})
        Return CType(results(0),SetGuestSocialNetworksResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetGuestSocialNetworksAsync(ByVal SetGuestSocialNetworksRequest As SetGuestSocialNetworksRequest)
        Me.SetGuestSocialNetworksAsync(SetGuestSocialNetworksRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetGuestSocialNetworksAsync(ByVal SetGuestSocialNetworksRequest As SetGuestSocialNetworksRequest, ByVal userState As Object)
        If (Me.SetGuestSocialNetworksOperationCompleted Is Nothing) Then
            Me.SetGuestSocialNetworksOperationCompleted = AddressOf Me.OnSetGuestSocialNetworksOperationCompleted
        End If
        ' The operation name and callback must belong to the same operation; pairing this name
        ' with another operation's callback would raise the wrong event.
        Me.InvokeAsync("SetGuestSocialNetworks", New Object() {SetGuestSocialNetworksRequest}, Me.SetGuestSocialNetworksOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetGuestSocialNetworksOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetGuestSocialNetworksCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' SetGuestSocialNetworksCompletedEventArgs wraps the same four values that every
            ' handler in this class passes on.
            RaiseEvent SetGuestSocialNetworksCompleted(Me, New SetGuestSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetImageFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetImageFile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetImageFileRequest As SetImageFileRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetImageFileResponse
        ' Any content carried by SetImageFileRequest is serialized into the SOAP body by
        ' XmlSerializer like any other field.
        Dim results() As Object = Me.Invoke("SetImageFile", New Object() {SetImageFileRequest})
        Return CType(results(0),SetImageFileResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetImageFileAsync(ByVal SetImageFileRequest As SetImageFileRequest)
        Me.SetImageFileAsync(SetImageFileRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetImageFileAsync(ByVal SetImageFileRequest As SetImageFileRequest, ByVal userState As Object)
        If (Me.SetImageFileOperationCompleted Is Nothing) Then
            Me.SetImageFileOperationCompleted = AddressOf Me.OnSetImageFileOperationCompleted
        End If
        ' The call starts only after the callback field is set, so the completion always has a
        ' delegate to post to.
        Me.InvokeAsync("SetImageFile", New Object() {SetImageFileRequest}, Me.SetImageFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetImageFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetImageFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' If Error is set, handlers should check it before using the result, because the
            ' Results array may hold nothing useful.
            RaiseEvent SetImageFileCompleted(Me, New SetImageFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetItemCountryRegion", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetItemCountryRegion(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetItemCountryRegionRequest As SetItemCountryRegionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetItemCountryRegionResponse
        ' The synchronous and async paths send identical messages; they differ only in how the
        ' result returns to the caller.
        Dim results() As Object = Me.Invoke("SetItemCountryRegion", New Object() {SetItemCountryRegionRequest})
        Return CType(results(0),SetItemCountryRegionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetItemCountryRegionAsync(ByVal SetItemCountryRegionRequest As SetItemCountryRegionRequest)
        Me.SetItemCountryRegionAsync(SetItemCountryRegionRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetItemCountryRegionAsync(ByVal SetItemCountryRegionRequest As SetItemCountryRegionRequest, ByVal userState As Object)
        If (Me.SetItemCountryRegionOperationCompleted Is Nothing) Then
            Me.SetItemCountryRegionOperationCompleted = AddressOf Me.OnSetItemCountryRegionOperationCompleted
        End If
        ' The state argument is stored with the pending operation until completion, so any object
        ' passed here stays referenced until then.
        Me.InvokeAsync("SetItemCountryRegion", New Object() {SetItemCountryRegionRequest}, Me.SetItemCountryRegionOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetItemCountryRegionOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetItemCountryRegionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion is raised as SetItemCountryRegionCompleted with Me as sender, so one
            ' handler can serve several proxy instances.
            RaiseEvent SetItemCountryRegionCompleted(Me, New SetItemCountryRegionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetItemImage", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetItemImage(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetItemImageRequest As SetItemImageRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetItemImageResponse
        ' Request and response types are separate classes, and only the response class is produced
        ' by deserialization here.
        Dim results() As Object = Me.Invoke("SetItemImage", New Object() {SetItemImageRequest})
        Return CType(results(0),SetItemImageResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetItemImageAsync(ByVal SetItemImageRequest As SetItemImageRequest)
        Me.SetItemImageAsync(SetItemImageRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetItemImageAsync(ByVal SetItemImageRequest As SetItemImageRequest, ByVal userState As Object)
        If (Me.SetItemImageOperationCompleted Is Nothing) Then
            Me.SetItemImageOperationCompleted = AddressOf Me.OnSetItemImageOperationCompleted
        End If
        ' Unlike the synchronous function, no exception escapes from this method for a failed
        ' exchange; failure arrives later through the event.
        Me.InvokeAsync("SetItemImage", New Object() {SetItemImageRequest}, Me.SetItemImageOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetItemImageOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetItemImageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The cast and event raise happen only when a handler exists, so an unobserved failed
            ' call leaves no trace.
            RaiseEvent SetItemImageCompleted(Me, New SetItemImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/SetItemKitMembers", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SetItemKitMembers(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal SetItemKitMembersRequest As SetItemKitMembersRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> SetItemKitMembersResponse
        ' This is the same single-parameter Bare call as the operations above, with its own SOAP
        ' action URI and response type.
        Dim results() As Object = Me.Invoke("SetItemKitMembers", New Object() {SetItemKitMembersRequest})
        ' The reply is cast to SetItemKitMembersResponse before it is returned to the caller.
        Return CType(results(0),SetItemKitMembersResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetItemKitMembersAsync(ByVal SetItemKitMembersRequest As SetItemKitMembersRequest)
        Me.SetItemKitMembersAsync(SetItemKitMembersRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetItemKitMembersAsync(ByVal SetItemKitMembersRequest As SetItemKitMembersRequest, ByVal userState As Object)
        ' The delegate is built on first use only, matching every other operation in the class.
        If (Me.SetItemKitMembersOperationCompleted Is Nothing) Then
            Me.SetItemKitMembersOperationCompleted = AddressOf Me.OnSetItemKitMembersOperationCompleted
        End If
        Me.InvokeAsync("SetItemKitMembers", New Object() {SetItemKitMembersRequest}, Me.SetItemKitMembersOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetItemKitMembersOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetItemKitMembersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completed args carry the outcome of one SetItemKitMembers call; handlers read
            ' Cancelled and Error before the result.
            RaiseEvent SetItemKitMembersCompleted(Me, New SetItemKitMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
