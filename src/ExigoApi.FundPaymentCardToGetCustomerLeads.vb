' Wraps fourteen remote SOAP operations as methods on a partial web-service client class. Each
' operation comes in three forms: a blocking call, an asynchronous start with or without caller
' state, and a private completion callback that republishes the outcome as a typed event. The
' blocking call and the asynchronous start both hand a one-element argument array to the base
' protocol class, which serializes it, attaches the authentication header and sends it to the
' service. Each operation keeps its completion delegate in its own instance field, created on
' first use and then reused. The callback raises the operation's event only when a handler is
' attached.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ExigoApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The header attribute makes the base class serialize the value held in this instance's
    ''' ApiAuthenticationValue member as a SOAP header on the outgoing message. The document-method
    ''' attribute fixes the SOAPAction value, literal encoding and Bare parameter style. Under Bare
    ''' style the request object itself becomes the body element, instead of being wrapped in an
    ''' element named after the method. Both the parameter and the return element are qualified with
    ''' the namespace given on them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/FundPaymentCard", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function FundPaymentCard(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal FundPaymentCardRequest As FundPaymentCardRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> FundPaymentCardResponse
        ' Invoke blocks until the reply arrives. It finds this method by the name string through
        ' reflection and reads the attributes above, so the string must keep matching the Function
        ' name. A SOAP fault from the service surfaces here as an exception rather than as a
        ' returned value.
        Dim results() As Object = Me.Invoke("FundPaymentCard", New Object() {FundPaymentCardRequest})
        ' With Bare style the reply body holds one element, so the deserialized response is the
        ' first entry in results. CType throws InvalidCastException if that entry is of some other
        ' type, and yields Nothing if the entry is Nothing.
        Return CType(results(0),FundPaymentCardResponse)
    End Function
    
    ''' <summary>
    ''' Starts the call with no caller state, so completion events from several such calls cannot be
    ''' told apart by their UserState.
    ''' </summary>
    Public Overloads Sub FundPaymentCardAsync(ByVal FundPaymentCardRequest As FundPaymentCardRequest)
        Me.FundPaymentCardAsync(FundPaymentCardRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request without blocking; the outcome arrives later through
    ''' FundPaymentCardCompleted. A non-Nothing userState identifies this call among others pending
    ''' on the same instance, so it must be unique per outstanding call. The base class rejects a
    ''' state already in use, and CancelAsync takes the same value.
    ''' </summary>
    Public Overloads Sub FundPaymentCardAsync(ByVal FundPaymentCardRequest As FundPaymentCardRequest, ByVal userState As Object)
        ' The completion delegate is built once per instance on the first asynchronous call, then
        ' reused for every later call of this operation.
        If (Me.FundPaymentCardOperationCompleted Is Nothing) Then
            Me.FundPaymentCardOperationCompleted = AddressOf Me.OnFundPaymentCardOperationCompleted
        End If
        ' InvokeAsync returns at once. When the exchange finishes, the base class runs the cached
        ' delegate with an InvokeCompletedEventArgs, posted through the synchronization context
        ' captured at this call, so a UI caller is notified on its own thread.
        Me.InvokeAsync("FundPaymentCard", New Object() {FundPaymentCardRequest}, Me.FundPaymentCardOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion notice as a plain Object, because the delegate type carries its
    ''' payload untyped, and turns it into the typed FundPaymentCardCompleted event.
    ''' </summary>
    Private Sub OnFundPaymentCardOperationCompleted(ByVal arg As Object)
        ' FundPaymentCardCompletedEvent is the hidden field Visual Basic generates for the event.
        ' Testing it first skips building event arguments when no handler is attached; in that
        ' case the outcome, including any error, is dropped.
        If (Not (Me.FundPaymentCardCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync hands this callback an InvokeCompletedEventArgs.
            ' Calling the method with anything else throws InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. When Error is set
            ' or Cancelled is true there is no usable response, so handlers need to check those
            ' two first.
            RaiseEvent FundPaymentCardCompleted(Me, New FundPaymentCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The wiring matches FundPaymentCard above. The SOAPAction string is sent as written in the
    ''' HTTP request, so it must name the service operation exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetAccountDirectDeposit", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetAccountDirectDeposit(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetAccountDirectDepositRequest As GetAccountDirectDepositRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetAccountDirectDepositResponse
        ' The first argument to Invoke is the .NET method name used to locate these attributes,
        ' not the wire name; here the two are the same text.
        Dim results() As Object = Me.Invoke("GetAccountDirectDeposit", New Object() {GetAccountDirectDepositRequest})
        ' A reply whose body carries no element for the response gives Nothing here, not an
        ' exception.
        Return CType(results(0),GetAccountDirectDepositResponse)
    End Function
    
    Public Overloads Sub GetAccountDirectDepositAsync(ByVal GetAccountDirectDepositRequest As GetAccountDirectDepositRequest)
        Me.GetAccountDirectDepositAsync(GetAccountDirectDepositRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each operation has its own delegate field and event, so different operations never share
    ''' callback state. Concurrent calls to this one operation all run through the same delegate and
    ''' are told apart only by userState.
    ''' </summary>
    Public Overloads Sub GetAccountDirectDepositAsync(ByVal GetAccountDirectDepositRequest As GetAccountDirectDepositRequest, ByVal userState As Object)
        If (Me.GetAccountDirectDepositOperationCompleted Is Nothing) Then
            Me.GetAccountDirectDepositOperationCompleted = AddressOf Me.OnGetAccountDirectDepositOperationCompleted
        End If
        Me.InvokeAsync("GetAccountDirectDeposit", New Object() {GetAccountDirectDepositRequest}, Me.GetAccountDirectDepositOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAccountDirectDepositOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAccountDirectDepositCompletedEvent) Is Nothing) Then
            ' invokeArgs carries the base class's view of the finished call; nothing here inspects
            ' Error before the event is raised.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this proxy instance, so one handler attached to several proxies can
            ' tell them apart.
            RaiseEvent GetAccountDirectDepositCompleted(Me, New GetAccountDirectDepositCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Because of Bare style, GetApiWhitelistRequest is serialized directly as the body element in
    ''' the service namespace. Renaming the request type or changing its XML attributes changes the
    ''' message on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetApiWhitelist", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetApiWhitelist(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetApiWhitelistRequest As GetApiWhitelistRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetApiWhitelistResponse
        ' Runs on the calling thread and holds it for the whole network round trip, including any
        ' timeout configured on the base class.
        Dim results() As Object = Me.Invoke("GetApiWhitelist", New Object() {GetApiWhitelistRequest})
        Return CType(results(0),GetApiWhitelistResponse)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as state to the two-argument overload, which does the work.
    ''' </summary>
    Public Overloads Sub GetApiWhitelistAsync(ByVal GetApiWhitelistRequest As GetApiWhitelistRequest)
        Me.GetApiWhitelistAsync(GetApiWhitelistRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetApiWhitelistAsync(ByVal GetApiWhitelistRequest As GetApiWhitelistRequest, ByVal userState As Object)
        ' The field stays Nothing until the first asynchronous call on this instance, which
        ' assigns it.
        If (Me.GetApiWhitelistOperationCompleted Is Nothing) Then
            Me.GetApiWhitelistOperationCompleted = AddressOf Me.OnGetApiWhitelistOperationCompleted
        End If
        Me.InvokeAsync("GetApiWhitelist", New Object() {GetApiWhitelistRequest}, Me.GetApiWhitelistOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApiWhitelistOperationCompleted(ByVal arg As Object)
        ' With no subscriber the result is discarded. Attach a handler to GetApiWhitelistCompleted
        ' before calling GetApiWhitelistAsync so that no completion can be missed.
        If (Not (Me.GetApiWhitelistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetApiWhitelistCompleted(Me, New GetApiWhitelistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The same authentication header and Bare document style apply as for every operation in this
    ''' class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetAutoOrders", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetAutoOrders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetAutoOrdersRequest As GetAutoOrdersRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetAutoOrdersResponse
        ' No argument check happens here, so a Nothing request is placed in the one-element array
        ' and passed straight to the base class.
        Dim results() As Object = Me.Invoke("GetAutoOrders", New Object() {GetAutoOrdersRequest})
        Return CType(results(0),GetAutoOrdersResponse)
    End Function
    
    Public Overloads Sub GetAutoOrdersAsync(ByVal GetAutoOrdersRequest As GetAutoOrdersRequest)
        Me.GetAutoOrdersAsync(GetAutoOrdersRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState passes through the base class untouched and comes back in the event arguments. A
    ''' caller can attach any object, such as the request itself, to match the reply to its call.
    ''' </summary>
    Public Overloads Sub GetAutoOrdersAsync(ByVal GetAutoOrdersRequest As GetAutoOrdersRequest, ByVal userState As Object)
        If (Me.GetAutoOrdersOperationCompleted Is Nothing) Then
            Me.GetAutoOrdersOperationCompleted = AddressOf Me.OnGetAutoOrdersOperationCompleted
        End If
        ' The operation name string here must match the synchronous method name, because the base
        ' class resolves message metadata from it just as Invoke does.
        Me.InvokeAsync("GetAutoOrders", New Object() {GetAutoOrdersRequest}, Me.GetAutoOrdersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAutoOrdersOperationCompleted(ByVal arg As Object)
        ' If the handler is removed between the call and its completion, this test fails and the
        ' reply is discarded.
        If (Not (Me.GetAutoOrdersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers run in the posted context, so long work inside GetAutoOrdersCompleted
            ' delays other callbacks queued to the same context.
            RaiseEvent GetAutoOrdersCompleted(Me, New GetAutoOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetBinaryPreference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetBinaryPreference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetBinaryPreferenceRequest As GetBinaryPreferenceRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetBinaryPreferenceResponse
        ' A reply whose body holds one GetBinaryPreferenceResponse element yields a results array
        ' of length 1, and that object is entry 0.
        Dim results() As Object = Me.Invoke("GetBinaryPreference", New Object() {GetBinaryPreferenceRequest})
        ' The cast is the only place the untyped result becomes a GetBinaryPreferenceResponse; a
        ' type mismatch surfaces here as InvalidCastException.
        Return CType(results(0),GetBinaryPreferenceResponse)
    End Function
    
    Public Overloads Sub GetBinaryPreferenceAsync(ByVal GetBinaryPreferenceRequest As GetBinaryPreferenceRequest)
        Me.GetBinaryPreferenceAsync(GetBinaryPreferenceRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Pairs with GetBinaryPreferenceCompleted; the event is the only channel through which this
    ''' call's response or error reaches the caller.
    ''' </summary>
    Public Overloads Sub GetBinaryPreferenceAsync(ByVal GetBinaryPreferenceRequest As GetBinaryPreferenceRequest, ByVal userState As Object)
        If (Me.GetBinaryPreferenceOperationCompleted Is Nothing) Then
            Me.GetBinaryPreferenceOperationCompleted = AddressOf Me.OnGetBinaryPreferenceOperationCompleted
        End If
        Me.InvokeAsync("GetBinaryPreference", New Object() {GetBinaryPreferenceRequest}, Me.GetBinaryPreferenceOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBinaryPreferenceOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBinaryPreferenceCompletedEvent) Is Nothing) Then
            ' The cast does not check for Nothing; arg is the value InvokeAsync supplies to the
            ' cached delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBinaryPreferenceCompleted(Me, New GetBinaryPreferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Here the operation name and the request type differ. The method and SOAPAction use
    ''' GetCompanyLanguages, while the message body carries a GetLanguagesRequest element and the
    ''' reply a GetLanguagesResponse.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCompanyLanguages", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCompanyLanguages(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetLanguagesRequest As GetLanguagesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetLanguagesResponse
        ' The string must equal the Function name GetCompanyLanguages, not the request type name,
        ' because Invoke finds the method metadata by this name.
        Dim results() As Object = Me.Invoke("GetCompanyLanguages", New Object() {GetLanguagesRequest})
        Return CType(results(0),GetLanguagesResponse)
    End Function
    
    Public Overloads Sub GetCompanyLanguagesAsync(ByVal GetLanguagesRequest As GetLanguagesRequest)
        Me.GetCompanyLanguagesAsync(GetLanguagesRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The Async method, delegate field, callback and event all follow the operation name rather
    ''' than the request type name.
    ''' </summary>
    Public Overloads Sub GetCompanyLanguagesAsync(ByVal GetLanguagesRequest As GetLanguagesRequest, ByVal userState As Object)
        If (Me.GetCompanyLanguagesOperationCompleted Is Nothing) Then
            Me.GetCompanyLanguagesOperationCompleted = AddressOf Me.OnGetCompanyLanguagesOperationCompleted
        End If
        Me.InvokeAsync("GetCompanyLanguages", New Object() {GetLanguagesRequest}, Me.GetCompanyLanguagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCompanyLanguagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCompanyLanguagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must read the result as a GetLanguagesResponse, since that is the return
            ' type of the synchronous form.
            RaiseEvent GetCompanyLanguagesCompleted(Me, New GetCompanyLanguagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetCompanyNews has its own SOAPAction and message types; the same header and style rules
    ''' apply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCompanyNews", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCompanyNews(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetCompanyNewsRequest As GetCompanyNewsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetCompanyNewsResponse
        Dim results() As Object = Me.Invoke("GetCompanyNews", New Object() {GetCompanyNewsRequest})
        ' As in every method here, only entry 0 of results is read; with Bare style the reply body
        ' holds no further elements.
        Return CType(results(0),GetCompanyNewsResponse)
    End Function
    
    Public Overloads Sub GetCompanyNewsAsync(ByVal GetCompanyNewsRequest As GetCompanyNewsRequest)
        Me.GetCompanyNewsAsync(GetCompanyNewsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetCompanyNewsAsync(ByVal GetCompanyNewsRequest As GetCompanyNewsRequest, ByVal userState As Object)
        ' The delegate check-and-assign is not locked. Two first calls racing on different threads
        ' each build an equivalent delegate, and either may end up stored.
        If (Me.GetCompanyNewsOperationCompleted Is Nothing) Then
            Me.GetCompanyNewsOperationCompleted = AddressOf Me.OnGetCompanyNewsOperationCompleted
        End If
        Me.InvokeAsync("GetCompanyNews", New Object() {GetCompanyNewsRequest}, Me.GetCompanyNewsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCompanyNewsOperationCompleted(ByVal arg As Object)
        ' Only GetCompanyNewsCompleted is checked. A handler on GetCompanyNewsItemCompleted never
        ' receives this operation's outcome.
        If (Not (Me.GetCompanyNewsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCompanyNewsCompleted(Me, New GetCompanyNewsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetCompanyNewsItem is a separate operation from GetCompanyNews, with its own SOAPAction,
    ''' delegate field and event, so results never cross between them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCompanyNewsItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCompanyNewsItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetCompanyNewsItemRequest As GetCompanyNewsItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetCompanyNewsItemResponse
        ' The request is wrapped in a fresh one-element array on each call, so calls made one
        ' after another share no argument state.
        Dim results() As Object = Me.Invoke("GetCompanyNewsItem", New Object() {GetCompanyNewsItemRequest})
        Return CType(results(0),GetCompanyNewsItemResponse)
    End Function
    
    Public Overloads Sub GetCompanyNewsItemAsync(ByVal GetCompanyNewsItemRequest As GetCompanyNewsItemRequest)
        Me.GetCompanyNewsItemAsync(GetCompanyNewsItemRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Several calls may be pending at once as long as each non-Nothing userState differs; with
    ''' Nothing they cannot be cancelled individually.
    ''' </summary>
    Public Overloads Sub GetCompanyNewsItemAsync(ByVal GetCompanyNewsItemRequest As GetCompanyNewsItemRequest, ByVal userState As Object)
        If (Me.GetCompanyNewsItemOperationCompleted Is Nothing) Then
            Me.GetCompanyNewsItemOperationCompleted = AddressOf Me.OnGetCompanyNewsItemOperationCompleted
        End If
        Me.InvokeAsync("GetCompanyNewsItem", New Object() {GetCompanyNewsItemRequest}, Me.GetCompanyNewsItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCompanyNewsItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCompanyNewsItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event fires once per completed call, whether it succeeded, failed or was
            ' cancelled.
            RaiseEvent GetCompanyNewsItemCompleted(Me, New GetCompanyNewsItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Follows the same header and Bare-style layout; the request element name comes from the
    ''' GetCountryRegionsRequest type's serialization settings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCountryRegions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCountryRegions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetCountryRegionsRequest As GetCountryRegionsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetCountryRegionsResponse
        ' A transport failure such as a timeout or an HTTP error is thrown from this call, just
        ' like a SOAP fault.
        Dim results() As Object = Me.Invoke("GetCountryRegions", New Object() {GetCountryRegionsRequest})
        Return CType(results(0),GetCountryRegionsResponse)
    End Function
    
    Public Overloads Sub GetCountryRegionsAsync(ByVal GetCountryRegionsRequest As GetCountryRegionsRequest)
        Me.GetCountryRegionsAsync(GetCountryRegionsRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The outcome is reported only through GetCountryRegionsCompleted; this method returns before
    ''' the request has been sent or answered.
    ''' </summary>
    Public Overloads Sub GetCountryRegionsAsync(ByVal GetCountryRegionsRequest As GetCountryRegionsRequest, ByVal userState As Object)
        If (Me.GetCountryRegionsOperationCompleted Is Nothing) Then
            Me.GetCountryRegionsOperationCompleted = AddressOf Me.OnGetCountryRegionsOperationCompleted
        End If
        Me.InvokeAsync("GetCountryRegions", New Object() {GetCountryRegionsRequest}, Me.GetCountryRegionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCountryRegionsOperationCompleted(ByVal arg As Object)
        ' Reading the event's backing field directly is how Visual Basic code tests whether any
        ' handler is attached.
        If (Not (Me.GetCountryRegionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCountryRegionsCompleted(Me, New GetCountryRegionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as the other operations; only the SOAPAction, method name and message types
    ''' change.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomerBalances", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomerBalances(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetCustomerBalancesRequest As GetCustomerBalancesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetCustomerBalancesResponse
        Dim results() As Object = Me.Invoke("GetCustomerBalances", New Object() {GetCustomerBalancesRequest})
        ' The returned object is whatever the serializer built from the reply; this method adds no
        ' check of its own.
        Return CType(results(0),GetCustomerBalancesResponse)
    End Function
    
    Public Overloads Sub GetCustomerBalancesAsync(ByVal GetCustomerBalancesRequest As GetCustomerBalancesRequest)
        Me.GetCustomerBalancesAsync(GetCustomerBalancesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomerBalancesAsync(ByVal GetCustomerBalancesRequest As GetCustomerBalancesRequest, ByVal userState As Object)
        ' After the first asynchronous call, this test always finds the stored delegate and skips
        ' the assignment.
        If (Me.GetCustomerBalancesOperationCompleted Is Nothing) Then
            Me.GetCustomerBalancesOperationCompleted = AddressOf Me.OnGetCustomerBalancesOperationCompleted
        End If
        Me.InvokeAsync("GetCustomerBalances", New Object() {GetCustomerBalancesRequest}, Me.GetCustomerBalancesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerBalancesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomerBalancesCompletedEvent) Is Nothing) Then
            ' The conversion from Object happens only when a handler is attached, so a completion
            ' with no subscriber costs no cast or allocation.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomerBalancesCompleted(Me, New GetCustomerBalancesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adding a new operation alongside this one means copying the whole set: attributes, name
    ''' string, both Async overloads, a delegate field, a callback and an event.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomerBilling", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomerBilling(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetCustomerBillingRequest As GetCustomerBillingRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetCustomerBillingResponse
        ' The name string and the Function name must be changed together, or Invoke fails to find
        ' the method metadata at run time.
        Dim results() As Object = Me.Invoke("GetCustomerBilling", New Object() {GetCustomerBillingRequest})
        Return CType(results(0),GetCustomerBillingResponse)
    End Function
    
    Public Overloads Sub GetCustomerBillingAsync(ByVal GetCustomerBillingRequest As GetCustomerBillingRequest)
        Me.GetCustomerBillingAsync(GetCustomerBillingRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The two-argument overload holds all the logic; the one-argument form only supplies Nothing
    ''' for userState.
    ''' </summary>
    Public Overloads Sub GetCustomerBillingAsync(ByVal GetCustomerBillingRequest As GetCustomerBillingRequest, ByVal userState As Object)
        If (Me.GetCustomerBillingOperationCompleted Is Nothing) Then
            Me.GetCustomerBillingOperationCompleted = AddressOf Me.OnGetCustomerBillingOperationCompleted
        End If
        Me.InvokeAsync("GetCustomerBilling", New Object() {GetCustomerBillingRequest}, Me.GetCustomerBillingOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerBillingOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomerBillingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new event-arguments object is created for each completion, so handlers may keep it
            ' without it being reused.
            RaiseEvent GetCustomerBillingCompleted(Me, New GetCustomerBillingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAPAction and the response type name are tied to the service contract; changing either
    ''' breaks calls to GetCustomerExtended.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomerExtended", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomerExtended(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetCustomerExtendedRequest As GetCustomerExtendedRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetCustomerExtendedResponse
        ' As elsewhere, the single request object becomes the whole SOAP body under Bare style.
        Dim results() As Object = Me.Invoke("GetCustomerExtended", New Object() {GetCustomerExtendedRequest})
        Return CType(results(0),GetCustomerExtendedResponse)
    End Function
    
    Public Overloads Sub GetCustomerExtendedAsync(ByVal GetCustomerExtendedRequest As GetCustomerExtendedRequest)
        Me.GetCustomerExtendedAsync(GetCustomerExtendedRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomerExtendedAsync(ByVal GetCustomerExtendedRequest As GetCustomerExtendedRequest, ByVal userState As Object)
        If (Me.GetCustomerExtendedOperationCompleted Is Nothing) Then
            Me.GetCustomerExtendedOperationCompleted = AddressOf Me.OnGetCustomerExtendedOperationCompleted
        End If
        ' Uses the cached GetCustomerExtendedOperationCompleted delegate, so every asynchronous
        ' call of this operation ends in the callback below.
        Me.InvokeAsync("GetCustomerExtended", New Object() {GetCustomerExtendedRequest}, Me.GetCustomerExtendedOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerExtendedOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomerExtendedCompletedEvent) Is Nothing) Then
            ' The cast assumes the base class's completion payload type, the same as in every
            ' callback in this class.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomerExtendedCompleted(Me, New GetCustomerExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Carries the authentication header like every operation here; if ApiAuthenticationValue is
    ''' not set on this instance, the header value sent is whatever that member holds.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomerFolders", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomerFolders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetCustomerFoldersRequest As GetCustomerFoldersRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetCustomerFoldersResponse
        Dim results() As Object = Me.Invoke("GetCustomerFolders", New Object() {GetCustomerFoldersRequest})
        ' Callers receive the deserialized GetCustomerFoldersResponse directly; no wrapper object
        ' is involved in the synchronous path.
        Return CType(results(0),GetCustomerFoldersResponse)
    End Function
    
    Public Overloads Sub GetCustomerFoldersAsync(ByVal GetCustomerFoldersRequest As GetCustomerFoldersRequest)
        Me.GetCustomerFoldersAsync(GetCustomerFoldersRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is assigned before InvokeAsync runs, so the base class never receives a Nothing
    ''' callback from this method.
    ''' </summary>
    Public Overloads Sub GetCustomerFoldersAsync(ByVal GetCustomerFoldersRequest As GetCustomerFoldersRequest, ByVal userState As Object)
        If (Me.GetCustomerFoldersOperationCompleted Is Nothing) Then
            Me.GetCustomerFoldersOperationCompleted = AddressOf Me.OnGetCustomerFoldersOperationCompleted
        End If
        Me.InvokeAsync("GetCustomerFolders", New Object() {GetCustomerFoldersRequest}, Me.GetCustomerFoldersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerFoldersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomerFoldersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is returned to the handler exactly as passed to GetCustomerFoldersAsync,
            ' or Nothing when the one-argument overload started the call.
            RaiseEvent GetCustomerFoldersCompleted(Me, New GetCustomerFoldersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Last operation in this part of the class; it has the same header, encoding and Bare
    ''' parameter style as the thirteen before it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomerLeads", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomerLeads(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetCustomerLeadsRequest As GetCustomerLeadsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetCustomerLeadsResponse
        ' The request goes out as the GetCustomerLeadsRequest body element, and the call waits for
        ' the reply before returning.
        Dim results() As Object = Me.Invoke("GetCustomerLeads", New Object() {GetCustomerLeadsRequest})
        ' A reply of another type in entry 0 throws InvalidCastException here instead of returning
        ' a wrong object.
        Return CType(results(0),GetCustomerLeadsResponse)
    End Function
    
    ''' <summary>
    ''' Passes Nothing for state to the two-argument overload, matching every one-argument Async
    ''' method in this class.
    ''' </summary>
    Public Overloads Sub GetCustomerLeadsAsync(ByVal GetCustomerLeadsRequest As GetCustomerLeadsRequest)
        Me.GetCustomerLeadsAsync(GetCustomerLeadsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomerLeadsAsync(ByVal GetCustomerLeadsRequest As GetCustomerLeadsRequest, ByVal userState As Object)
        ' The field is shared by all GetCustomerLeads asynchronous calls on this instance and is
        ' never reset once set.
        If (Me.GetCustomerLeadsOperationCompleted Is Nothing) Then
            Me.GetCustomerLeadsOperationCompleted = AddressOf Me.OnGetCustomerLeadsOperationCompleted
        End If
        ' Returns right after queuing the request; the response, error or cancellation comes back
        ' only through GetCustomerLeadsCompleted.
        Me.InvokeAsync("GetCustomerLeads", New Object() {GetCustomerLeadsRequest}, Me.GetCustomerLeadsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerLeadsOperationCompleted(ByVal arg As Object)
        ' With no handler attached, a finished call, including a failed one, leaves no trace.
        If (Not (Me.GetCustomerLeadsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array, error, cancel flag and state are passed unchanged into the typed
            ' event arguments.
            RaiseEvent GetCustomerLeadsCompleted(Me, New GetCustomerLeadsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
